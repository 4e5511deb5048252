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
    Public Class grartikelTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As MySql.Data.MySqlClient.MySqlDataAdapter

        Private _connection As MySql.Data.MySqlClient.MySqlConnection

        Private _transaction As MySql.Data.MySqlClient.MySqlTransaction

        Private _commandCollection() As MySql.Data.MySqlClient.MySqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Friend ReadOnly Property Adapter() As MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Connection() As MySql.Data.MySqlClient.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(value As MySql.Data.MySqlClient.MySqlConnection)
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
                        CType(Me.CommandCollection(i), MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Transaction() As MySql.Data.MySqlClient.MySqlTransaction
            Get
                Return Me._transaction
            End Get
            Set(value As MySql.Data.MySqlClient.MySqlTransaction)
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
        Protected ReadOnly Property CommandCollection() As MySql.Data.MySqlClient.MySqlCommand()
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
            Set(value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitAdapter()
            Me._adapter = New MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "grartikel"
            tableMapping.ColumnMappings.Add("ArtNr", "ArtNr")
            tableMapping.ColumnMappings.Add("EAN", "EAN")
            tableMapping.ColumnMappings.Add("Barcode", "Barcode")
            tableMapping.ColumnMappings.Add("Bezeichnung", "Bezeichnung")
            tableMapping.ColumnMappings.Add("Bezeichnung1", "Bezeichnung1")
            tableMapping.ColumnMappings.Add("Beschreibung", "Beschreibung")
            tableMapping.ColumnMappings.Add("Einheit", "Einheit")
            tableMapping.ColumnMappings.Add("PreisATS", "PreisATS")
            tableMapping.ColumnMappings.Add("PreisEuro", "PreisEuro")
            tableMapping.ColumnMappings.Add("PreisATS_Brutto", "PreisATS_Brutto")
            tableMapping.ColumnMappings.Add("LagerArtikel", "LagerArtikel")
            tableMapping.ColumnMappings.Add("EKPreis", "EKPreis")
            tableMapping.ColumnMappings.Add("LEKPreis", "LEKPreis")
            tableMapping.ColumnMappings.Add("Seriennummer", "Seriennummer")
            tableMapping.ColumnMappings.Add("LieferantNR", "LieferantNR")
            tableMapping.ColumnMappings.Add("SetArtikel", "SetArtikel")
            tableMapping.ColumnMappings.Add("ArtKatNr", "ArtKatNr")
            tableMapping.ColumnMappings.Add("MWST", "MWST")
            tableMapping.ColumnMappings.Add("Gewicht", "Gewicht")
            tableMapping.ColumnMappings.Add("Picture", "Picture")
            tableMapping.ColumnMappings.Add("HerstellerNr", "HerstellerNr")
            tableMapping.ColumnMappings.Add("ProduktAktiv", "ProduktAktiv")
            tableMapping.ColumnMappings.Add("ShopURL", "ShopURL")
            tableMapping.ColumnMappings.Add("HerstellerURL", "HerstellerURL")
            tableMapping.ColumnMappings.Add("Modifikationen", "Modifikationen")
            tableMapping.ColumnMappings.Add("HerstellerRabatt", "HerstellerRabatt")
            tableMapping.ColumnMappings.Add("HerstellerRabattText", "HerstellerRabattText")
            tableMapping.ColumnMappings.Add("AngelegtAn", "AngelegtAn")
            tableMapping.ColumnMappings.Add("BruttoGewicht", "BruttoGewicht")
            tableMapping.ColumnMappings.Add("NettoGewicht", "NettoGewicht")
            tableMapping.ColumnMappings.Add("TaraGewicht", "TaraGewicht")
            tableMapping.ColumnMappings.Add("AngelegtAm", "AngelegtAm")
            tableMapping.ColumnMappings.Add("NichtBestellbar", "NichtBestellbar")
            tableMapping.ColumnMappings.Add("ProduktAktivOnline", "ProduktAktivOnline")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM grartikel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (ArtNr = @Original_ArtNr)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As MySql.Data.MySqlClient.MySqlParameter = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ArtNr"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "ArtNr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `grartikel` (`ArtNr`, `EAN`, `Barcode`, `Bezeichnung`, `Bezeichnung1`, " & _
                "`Beschreibung`, `Einheit`, `PreisATS`, `PreisEuro`, `PreisATS_Brutto`, `LagerArtikel`, " & _
                "`EKPreis`, `LEKPreis`, `Seriennummer`, `LieferantNR`, `SetArtikel`, `ArtKatNr`, " & _
                "`MWST`, `Gewicht`, `Picture`, `HerstellerNr`, `ProduktAktiv`, `ShopURL`, " & _
                "`HerstellerURL`, `Modifikationen`, `HerstellerRabatt`, `HerstellerRabattText`, " & _
                "`AngelegtAn`, `BruttoGewicht`, `NettoGewicht`, `TaraGewicht`, `AngelegtAm`, " & _
                "`NichtBestellbar`, `ProduktAktivOnline`) VALUES (@ArtNr, @EAN, @Barcode, @Bezeichnung, " & _
                "@Bezeichnung1, @Beschreibung, @Einheit, @PreisATS, @PreisEuro, @PreisATS_Brutto, " & _
                "@LagerArtikel, @EKPreis, @LEKPreis, @Seriennummer, @LieferantNR, @SetArtikel, " & _
                "@ArtKatNr, @MWST, @Gewicht, @Picture, @HerstellerNr, @ProduktAktiv, @ShopURL, " & _
                "@HerstellerURL, @Modifikationen, @HerstellerRabatt, @HerstellerRabattText, " & _
                "@AngelegtAn, @BruttoGewicht, @NettoGewicht, @TaraGewicht, @AngelegtAm, " & _
                "@NichtBestellbar, @ProduktAktivOnline)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ArtNr"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "ArtNr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@EAN"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "EAN"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Barcode"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "Barcode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Bezeichnung"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "Bezeichnung"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Bezeichnung1"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "Bezeichnung1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Beschreibung"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = True
            param.SourceColumn = "Beschreibung"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Einheit"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "Einheit"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PreisATS"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "PreisATS"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PreisEuro"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "PreisEuro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PreisATS_Brutto"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "PreisATS_Brutto"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LagerArtikel"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = True
            param.SourceColumn = "LagerArtikel"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@EKPreis"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "EKPreis"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LEKPreis"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "LEKPreis"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Seriennummer"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = True
            param.SourceColumn = "Seriennummer"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LieferantNR"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "LieferantNR"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@SetArtikel"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = True
            param.SourceColumn = "SetArtikel"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ArtKatNr"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "ArtKatNr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@MWST"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "MWST"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Gewicht"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "Gewicht"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Picture"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "Picture"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@HerstellerNr"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "HerstellerNr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ProduktAktiv"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = True
            param.SourceColumn = "ProduktAktiv"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ShopURL"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = True
            param.SourceColumn = "ShopURL"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@HerstellerURL"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = True
            param.SourceColumn = "HerstellerURL"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Modifikationen"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "Modifikationen"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@HerstellerRabatt"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Double]
            param.IsNullable = True
            param.SourceColumn = "HerstellerRabatt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@HerstellerRabattText"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "HerstellerRabattText"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@AngelegtAn"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Datetime
            param.IsNullable = True
            param.SourceColumn = "AngelegtAn"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@BruttoGewicht"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Double]
            param.IsNullable = True
            param.SourceColumn = "BruttoGewicht"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@NettoGewicht"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Double]
            param.IsNullable = True
            param.SourceColumn = "NettoGewicht"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@TaraGewicht"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Double]
            param.IsNullable = True
            param.SourceColumn = "TaraGewicht"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@AngelegtAm"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Datetime
            param.IsNullable = True
            param.SourceColumn = "AngelegtAm"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@NichtBestellbar"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = True
            param.SourceColumn = "NichtBestellbar"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ProduktAktivOnline"
            param.DbType = Global.System.Data.DbType.SByte
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.IsNullable = True
            param.SourceColumn = "ProduktAktivOnline"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE       grartikel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "SET                EAN = @EAN, Barcode = @Barcode, Bezeichnung = @Bezeichnung, Bezeichnung1 = @Bezeichnung1, Beschreibung = @Beschreibung, Einheit = @Einheit, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         PreisATS = @PreisATS, PreisEuro = @PreisEuro, PreisATS_Brutto = @PreisATS_Brutto, LagerArtikel = @LagerArtikel, EKPreis = @EKPreis, LEKPreis = @LEKPreis, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         Seriennummer = @Seriennummer, LieferantNR = @LieferantNR, SetArtikel = @SetArtikel, ArtKatNr = @ArtKatNr, MWST = @MWST, Gewicht = @Gewicht, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         Picture = @Picture, HerstellerNr = @HerstellerNr, ProduktAktiv = @ProduktAktiv, ShopURL = @ShopURL, HerstellerURL = @HerstellerURL, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         Modifikationen = @Modifikationen, HerstellerRabatt = @HerstellerRabatt, HerstellerRabattText = @HerstellerRabattText, AngelegtAn = @AngelegtAn, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         BruttoGewicht = @BruttoGewicht, NettoGewicht = @NettoGewicht, TaraGewicht = @TaraGewicht, AngelegtAm = @AngelegtAm, NichtBestellbar = @NichtBestellbar, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         ProduktAktivOnline = @ProduktAktivOnline" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (ArtNr = @Original_ArtNr)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@EAN"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 50
            param.IsNullable = True
            param.SourceColumn = "EAN"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Barcode"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 50
            param.IsNullable = True
            param.SourceColumn = "Barcode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Bezeichnung"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 50
            param.IsNullable = True
            param.SourceColumn = "Bezeichnung"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Bezeichnung1"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 50
            param.IsNullable = True
            param.SourceColumn = "Bezeichnung1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Beschreibung"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.LongText
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "Beschreibung"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Einheit"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 50
            param.IsNullable = True
            param.SourceColumn = "Einheit"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PreisATS"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "PreisATS"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PreisEuro"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "PreisEuro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PreisATS_Brutto"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "PreisATS_Brutto"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LagerArtikel"
            param.DbType = Global.System.Data.DbType.[Object]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "LagerArtikel"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@EKPreis"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "EKPreis"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LEKPreis"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "LEKPreis"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Seriennummer"
            param.DbType = Global.System.Data.DbType.[Object]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "Seriennummer"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LieferantNR"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "LieferantNR"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@SetArtikel"
            param.DbType = Global.System.Data.DbType.[Object]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "SetArtikel"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ArtKatNr"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "ArtKatNr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@MWST"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "MWST"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Gewicht"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 10
            param.IsNullable = True
            param.SourceColumn = "Gewicht"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Picture"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 255
            param.IsNullable = True
            param.SourceColumn = "Picture"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@HerstellerNr"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "HerstellerNr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ProduktAktiv"
            param.DbType = Global.System.Data.DbType.[Object]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "ProduktAktiv"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ShopURL"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.LongText
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "ShopURL"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@HerstellerURL"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.LongText
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "HerstellerURL"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Modifikationen"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 255
            param.IsNullable = True
            param.SourceColumn = "Modifikationen"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@HerstellerRabatt"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Double]
            param.IsNullable = True
            param.SourceColumn = "HerstellerRabatt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@HerstellerRabattText"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 50
            param.IsNullable = True
            param.SourceColumn = "HerstellerRabattText"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@AngelegtAn"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Datetime
            param.IsNullable = True
            param.SourceColumn = "AngelegtAn"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@BruttoGewicht"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Double]
            param.IsNullable = True
            param.SourceColumn = "BruttoGewicht"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@NettoGewicht"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Double]
            param.IsNullable = True
            param.SourceColumn = "NettoGewicht"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@TaraGewicht"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Double]
            param.IsNullable = True
            param.SourceColumn = "TaraGewicht"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@AngelegtAm"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Datetime
            param.IsNullable = True
            param.SourceColumn = "AngelegtAm"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@NichtBestellbar"
            param.DbType = Global.System.Data.DbType.[Object]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "NichtBestellbar"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ProduktAktivOnline"
            param.DbType = Global.System.Data.DbType.[Object]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "ProduktAktivOnline"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ArtNr"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "ArtNr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.intrasell_daten_2_ConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New MySql.Data.MySqlClient.MySqlCommand(2) {}
            Me._commandCollection(0) = New MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `ArtNr`, `EAN`, `Barcode`, `Bezeichnung`, `Bezeichnung1`, `Beschreibung`, " & _
                "`Einheit`, `PreisATS`, `PreisEuro`, `PreisATS_Brutto`, `LagerArtikel`, `EKPreis`, " & _
                "`LEKPreis`, `Seriennummer`, `LieferantNR`, `SetArtikel`, `ArtKatNr`, `MWST`, " & _
                "`Gewicht`, `Picture`, `HerstellerNr`, `ProduktAktiv`, `ShopURL`, `HerstellerURL`, " & _
                "`Modifikationen`, `HerstellerRabatt`, `HerstellerRabattText`, `AngelegtAn`, " & _
                "`BruttoGewicht`, `NettoGewicht`, `TaraGewicht`, `AngelegtAm`, `NichtBestellbar`, " & _
                "`ProduktAktivOnline` FROM `grartikel`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        ArtNr, EAN, Barcode, Bezeichnung, Bezeichnung1, Beschreibung, Einheit, PreisATS, PreisEuro, PreisATS_Brutto, LagerArtikel, EKPreis, LEKPreis, Seriennummer, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         LieferantNR, SetArtikel, ArtKatNr, MWST, Gewicht, Picture, HerstellerNr, ProduktAktiv, ShopURL, HerstellerURL, Modifikationen, HerstellerRabatt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         HerstellerRabattText, AngelegtAn, BruttoGewicht, NettoGewicht, TaraGewicht, AngelegtAm, NichtBestellbar, ProduktAktivOnline" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            grartikel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (EAN = @EAN)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As MySql.Data.MySqlClient.MySqlParameter = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@EAN"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 50
            param.IsNullable = True
            param.SourceColumn = "EAN"
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE       grartikel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "SET                EAN = @EAN, Barcode = @Barcode, Bezeichnung = @Bezeichnung, Bezeichnung1 = @Bezeichnung1, Beschreibung = @Beschreibung, Einheit = @Einheit, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         PreisATS = @PreisATS, PreisEuro = @PreisEuro, PreisATS_Brutto = @PreisATS_Brutto, LagerArtikel = @LagerArtikel, EKPreis = @EKPreis, LEKPreis = @LEKPreis, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         Seriennummer = @Seriennummer, LieferantNR = @LieferantNR, SetArtikel = @SetArtikel, ArtKatNr = @ArtKatNr, MWST = @MWST, Gewicht = @Gewicht, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         Picture = @Picture, HerstellerNr = @HerstellerNr, ProduktAktiv = @ProduktAktiv, ShopURL = @ShopURL, HerstellerURL = @HerstellerURL, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         Modifikationen = @Modifikationen, HerstellerRabatt = @HerstellerRabatt, HerstellerRabattText = @HerstellerRabattText, AngelegtAn = @AngelegtAn, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         BruttoGewicht = @BruttoGewicht, NettoGewicht = @NettoGewicht, TaraGewicht = @TaraGewicht, AngelegtAm = @AngelegtAm, NichtBestellbar = @NichtBestellbar, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         ProduktAktivOnline = @ProduktAktivOnline" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (ArtNr = @Original_ArtNr)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@EAN"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 50
            param.IsNullable = True
            param.SourceColumn = "EAN"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Barcode"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 50
            param.IsNullable = True
            param.SourceColumn = "Barcode"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Bezeichnung"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 50
            param.IsNullable = True
            param.SourceColumn = "Bezeichnung"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Bezeichnung1"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 50
            param.IsNullable = True
            param.SourceColumn = "Bezeichnung1"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Beschreibung"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.LongText
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "Beschreibung"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Einheit"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 50
            param.IsNullable = True
            param.SourceColumn = "Einheit"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PreisATS"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "PreisATS"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PreisEuro"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "PreisEuro"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PreisATS_Brutto"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "PreisATS_Brutto"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LagerArtikel"
            param.DbType = Global.System.Data.DbType.[Object]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "LagerArtikel"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@EKPreis"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "EKPreis"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LEKPreis"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "LEKPreis"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Seriennummer"
            param.DbType = Global.System.Data.DbType.[Object]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "Seriennummer"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LieferantNR"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "LieferantNR"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@SetArtikel"
            param.DbType = Global.System.Data.DbType.[Object]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "SetArtikel"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ArtKatNr"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "ArtKatNr"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@MWST"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "MWST"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Gewicht"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 10
            param.IsNullable = True
            param.SourceColumn = "Gewicht"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Picture"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 255
            param.IsNullable = True
            param.SourceColumn = "Picture"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@HerstellerNr"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "HerstellerNr"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ProduktAktiv"
            param.DbType = Global.System.Data.DbType.[Object]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "ProduktAktiv"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ShopURL"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.LongText
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "ShopURL"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@HerstellerURL"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.LongText
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "HerstellerURL"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Modifikationen"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 255
            param.IsNullable = True
            param.SourceColumn = "Modifikationen"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@HerstellerRabatt"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Double]
            param.IsNullable = True
            param.SourceColumn = "HerstellerRabatt"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@HerstellerRabattText"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 50
            param.IsNullable = True
            param.SourceColumn = "HerstellerRabattText"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@AngelegtAn"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Datetime
            param.IsNullable = True
            param.SourceColumn = "AngelegtAn"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@BruttoGewicht"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Double]
            param.IsNullable = True
            param.SourceColumn = "BruttoGewicht"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@NettoGewicht"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Double]
            param.IsNullable = True
            param.SourceColumn = "NettoGewicht"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@TaraGewicht"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Double]
            param.IsNullable = True
            param.SourceColumn = "TaraGewicht"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@AngelegtAm"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Datetime
            param.IsNullable = True
            param.SourceColumn = "AngelegtAm"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@NichtBestellbar"
            param.DbType = Global.System.Data.DbType.[Object]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "NichtBestellbar"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ProduktAktivOnline"
            param.DbType = Global.System.Data.DbType.[Object]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Byte
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "ProduktAktivOnline"
            Me._commandCollection(2).Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ArtNr"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "ArtNr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(param)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsArtikel.grartikelDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As dsArtikel.grartikelDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsArtikel.grartikelDataTable = New dsArtikel.grartikelDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillByEAN(ByVal dataTable As dsArtikel.grartikelDataTable, ByVal EAN As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (EAN Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EAN, [String])
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetDataByEAN(ByVal EAN As String) As dsArtikel.grartikelDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (EAN Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EAN, [String])
            End If
            Dim dataTable As dsArtikel.grartikelDataTable = New dsArtikel.grartikelDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As dsArtikel.grartikelDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As dsArtikel) As Integer
            Return Me.Adapter.Update(dataSet, "grartikel")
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
        Public Overloads Overridable Function Delete(ByVal Original_ArtNr As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ArtNr, Integer)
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
        Public Overloads Overridable Function Insert(ByVal ArtNr As Integer, ByVal EAN As String, ByVal Barcode As String, ByVal Bezeichnung As String, ByVal Bezeichnung1 As String, ByVal Beschreibung As String, ByVal Einheit As String, ByVal PreisATS As Decimal, ByVal PreisEuro As Global.System.Nullable(Of Decimal), ByVal PreisATS_Brutto As Decimal, ByVal LagerArtikel As Global.System.Nullable(Of Byte), ByVal EKPreis As Global.System.Nullable(Of Decimal), ByVal LEKPreis As Global.System.Nullable(Of Decimal), ByVal Seriennummer As Global.System.Nullable(Of Byte), ByVal LieferantNR As Global.System.Nullable(Of Integer), ByVal SetArtikel As Global.System.Nullable(Of Byte), ByVal ArtKatNr As Global.System.Nullable(Of Integer), ByVal MWST As Global.System.Nullable(Of Integer), ByVal Gewicht As String, ByVal Picture As String, ByVal HerstellerNr As Global.System.Nullable(Of Integer), ByVal ProduktAktiv As Global.System.Nullable(Of Byte), ByVal ShopURL As String, ByVal HerstellerURL As String, ByVal Modifikationen As String, ByVal HerstellerRabatt As Global.System.Nullable(Of Double), ByVal HerstellerRabattText As String, ByVal AngelegtAn As Global.System.Nullable(Of Date), ByVal BruttoGewicht As Global.System.Nullable(Of Double), ByVal NettoGewicht As Global.System.Nullable(Of Double), ByVal TaraGewicht As Global.System.Nullable(Of Double), ByVal AngelegtAm As Global.System.Nullable(Of Date), ByVal NichtBestellbar As Global.System.Nullable(Of Byte), ByVal ProduktAktivOnline As Global.System.Nullable(Of Byte)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ArtNr, Integer)
            If (EAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EAN")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(EAN, [String])
            End If
            If (Barcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Barcode, [String])
            End If
            If (Bezeichnung Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bezeichnung")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Bezeichnung, [String])
            End If
            If (Bezeichnung1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Bezeichnung1, [String])
            End If
            If (Beschreibung Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Beschreibung, [String])
            End If
            If (Einheit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Einheit, [String])
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(PreisATS, [Decimal])
            If (PreisEuro.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PreisEuro.Value, [Decimal])
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(PreisATS_Brutto, [Decimal])
            If (LagerArtikel.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(LagerArtikel.Value, Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (EKPreis.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(EKPreis.Value, [Decimal])
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (LEKPreis.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(LEKPreis.Value, [Decimal])
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Seriennummer.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Seriennummer.Value, Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (LieferantNR.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(LieferantNR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (SetArtikel.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SetArtikel.Value, Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (ArtKatNr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(ArtKatNr.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (MWST.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(MWST.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Gewicht Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Gewicht, [String])
            End If
            If (Picture Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Picture, [String])
            End If
            If (HerstellerNr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(HerstellerNr.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ProduktAktiv.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ProduktAktiv.Value, Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ShopURL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(ShopURL, [String])
            End If
            If (HerstellerURL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(HerstellerURL, [String])
            End If
            If (Modifikationen Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Modifikationen, [String])
            End If
            If (HerstellerRabatt.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(HerstellerRabatt.Value, [Double])
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (HerstellerRabattText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(HerstellerRabattText, [String])
            End If
            If (AngelegtAn.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(AngelegtAn.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (BruttoGewicht.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(BruttoGewicht.Value, [Double])
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (NettoGewicht.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(NettoGewicht.Value, [Double])
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (TaraGewicht.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(TaraGewicht.Value, [Double])
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (AngelegtAm.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(AngelegtAm.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (NichtBestellbar.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(NichtBestellbar.Value, Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ProduktAktivOnline.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ProduktAktivOnline.Value, Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal EAN As String, ByVal Barcode As String, ByVal Bezeichnung As String, ByVal Bezeichnung1 As String, ByVal Beschreibung As String, ByVal Einheit As String, ByVal PreisATS As Decimal, ByVal PreisEuro As Global.System.Nullable(Of Decimal), ByVal PreisATS_Brutto As Decimal, ByVal LagerArtikel As Object, ByVal EKPreis As Global.System.Nullable(Of Decimal), ByVal LEKPreis As Global.System.Nullable(Of Decimal), ByVal Seriennummer As Object, ByVal LieferantNR As Global.System.Nullable(Of Integer), ByVal SetArtikel As Object, ByVal ArtKatNr As Global.System.Nullable(Of Integer), ByVal MWST As Global.System.Nullable(Of Integer), ByVal Gewicht As String, ByVal Picture As String, ByVal HerstellerNr As Global.System.Nullable(Of Integer), ByVal ProduktAktiv As Object, ByVal ShopURL As String, ByVal HerstellerURL As String, ByVal Modifikationen As String, ByVal HerstellerRabatt As Global.System.Nullable(Of Decimal), ByVal HerstellerRabattText As String, ByVal AngelegtAn As Global.System.Nullable(Of Date), ByVal BruttoGewicht As Global.System.Nullable(Of Decimal), ByVal NettoGewicht As Global.System.Nullable(Of Decimal), ByVal TaraGewicht As Global.System.Nullable(Of Decimal), ByVal AngelegtAm As Global.System.Nullable(Of Date), ByVal NichtBestellbar As Object, ByVal ProduktAktivOnline As Object, ByVal Original_ArtNr As Integer) As Integer
            If (EAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EAN")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(EAN, [String])
            End If
            If (Barcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Barcode, [String])
            End If
            If (Bezeichnung Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bezeichnung")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Bezeichnung, [String])
            End If
            If (Bezeichnung1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Bezeichnung1, [String])
            End If
            If (Beschreibung Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Beschreibung, [String])
            End If
            If (Einheit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Einheit, [String])
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PreisATS, [Decimal])
            If (PreisEuro.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PreisEuro.Value, [Decimal])
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PreisATS_Brutto, [Decimal])
            If (LagerArtikel Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(LagerArtikel, Object)
            End If
            If (EKPreis.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(EKPreis.Value, [Decimal])
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (LEKPreis.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(LEKPreis.Value, [Decimal])
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Seriennummer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Seriennummer, Object)
            End If
            If (LieferantNR.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(LieferantNR.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (SetArtikel Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(SetArtikel, Object)
            End If
            If (ArtKatNr.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ArtKatNr.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MWST.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(MWST.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Gewicht Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Gewicht, [String])
            End If
            If (Picture Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Picture, [String])
            End If
            If (HerstellerNr.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(HerstellerNr.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ProduktAktiv Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ProduktAktiv, Object)
            End If
            If (ShopURL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ShopURL, [String])
            End If
            If (HerstellerURL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(HerstellerURL, [String])
            End If
            If (Modifikationen Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Modifikationen, [String])
            End If
            If (HerstellerRabatt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(HerstellerRabatt.Value, [Decimal])
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (HerstellerRabattText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(HerstellerRabattText, [String])
            End If
            If (AngelegtAn.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(AngelegtAn.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (BruttoGewicht.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(BruttoGewicht.Value, [Decimal])
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (NettoGewicht.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(NettoGewicht.Value, [Decimal])
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (TaraGewicht.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(TaraGewicht.Value, [Decimal])
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (AngelegtAm.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(AngelegtAm.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (NichtBestellbar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(NichtBestellbar, Object)
            End If
            If (ProduktAktivOnline Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(ProduktAktivOnline, Object)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_ArtNr, Integer)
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function UpdateQuery(ByVal EAN As String, ByVal Barcode As String, ByVal Bezeichnung As String, ByVal Bezeichnung1 As String, ByVal Beschreibung As String, ByVal Einheit As String, ByVal PreisATS As Decimal, ByVal PreisEuro As Global.System.Nullable(Of Decimal), ByVal PreisATS_Brutto As Decimal, ByVal LagerArtikel As Object, ByVal EKPreis As Global.System.Nullable(Of Decimal), ByVal LEKPreis As Global.System.Nullable(Of Decimal), ByVal Seriennummer As Object, ByVal LieferantNR As Global.System.Nullable(Of Integer), ByVal SetArtikel As Object, ByVal ArtKatNr As Global.System.Nullable(Of Integer), ByVal MWST As Global.System.Nullable(Of Integer), ByVal Gewicht As String, ByVal Picture As String, ByVal HerstellerNr As Global.System.Nullable(Of Integer), ByVal ProduktAktiv As Object, ByVal ShopURL As String, ByVal HerstellerURL As String, ByVal Modifikationen As String, ByVal HerstellerRabatt As Global.System.Nullable(Of Decimal), ByVal HerstellerRabattText As String, ByVal AngelegtAn As Global.System.Nullable(Of Date), ByVal BruttoGewicht As Global.System.Nullable(Of Decimal), ByVal NettoGewicht As Global.System.Nullable(Of Decimal), ByVal TaraGewicht As Global.System.Nullable(Of Decimal), ByVal AngelegtAm As Global.System.Nullable(Of Date), ByVal NichtBestellbar As Object, ByVal ProduktAktivOnline As Object, ByVal Original_ArtNr As Integer) As Integer
            Dim command As Global.MySql.Data.MySqlClient.MySqlCommand = Me.CommandCollection(2)
            If (EAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EAN")
            Else
                command.Parameters(0).Value = CType(EAN, [String])
            End If
            If (Barcode Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Barcode, [String])
            End If
            If (Bezeichnung Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bezeichnung")
            Else
                command.Parameters(2).Value = CType(Bezeichnung, [String])
            End If
            If (Bezeichnung1 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(Bezeichnung1, [String])
            End If
            If (Beschreibung Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Beschreibung, [String])
            End If
            If (Einheit Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(Einheit, [String])
            End If
            command.Parameters(6).Value = CType(PreisATS, [Decimal])
            If (PreisEuro.HasValue = True) Then
                command.Parameters(7).Value = CType(PreisEuro.Value, [Decimal])
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            command.Parameters(8).Value = CType(PreisATS_Brutto, [Decimal])
            If (LagerArtikel Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(LagerArtikel, Object)
            End If
            If (EKPreis.HasValue = True) Then
                command.Parameters(10).Value = CType(EKPreis.Value, [Decimal])
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (LEKPreis.HasValue = True) Then
                command.Parameters(11).Value = CType(LEKPreis.Value, [Decimal])
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Seriennummer Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(Seriennummer, Object)
            End If
            If (LieferantNR.HasValue = True) Then
                command.Parameters(13).Value = CType(LieferantNR.Value, Integer)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (SetArtikel Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(SetArtikel, Object)
            End If
            If (ArtKatNr.HasValue = True) Then
                command.Parameters(15).Value = CType(ArtKatNr.Value, Integer)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MWST.HasValue = True) Then
                command.Parameters(16).Value = CType(MWST.Value, Integer)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Gewicht Is Nothing) Then
                command.Parameters(17).Value = Global.System.DBNull.Value
            Else
                command.Parameters(17).Value = CType(Gewicht, [String])
            End If
            If (Picture Is Nothing) Then
                command.Parameters(18).Value = Global.System.DBNull.Value
            Else
                command.Parameters(18).Value = CType(Picture, [String])
            End If
            If (HerstellerNr.HasValue = True) Then
                command.Parameters(19).Value = CType(HerstellerNr.Value, Integer)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ProduktAktiv Is Nothing) Then
                command.Parameters(20).Value = Global.System.DBNull.Value
            Else
                command.Parameters(20).Value = CType(ProduktAktiv, Object)
            End If
            If (ShopURL Is Nothing) Then
                command.Parameters(21).Value = Global.System.DBNull.Value
            Else
                command.Parameters(21).Value = CType(ShopURL, [String])
            End If
            If (HerstellerURL Is Nothing) Then
                command.Parameters(22).Value = Global.System.DBNull.Value
            Else
                command.Parameters(22).Value = CType(HerstellerURL, [String])
            End If
            If (Modifikationen Is Nothing) Then
                command.Parameters(23).Value = Global.System.DBNull.Value
            Else
                command.Parameters(23).Value = CType(Modifikationen, [String])
            End If
            If (HerstellerRabatt.HasValue = True) Then
                command.Parameters(24).Value = CType(HerstellerRabatt.Value, [Decimal])
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (HerstellerRabattText Is Nothing) Then
                command.Parameters(25).Value = Global.System.DBNull.Value
            Else
                command.Parameters(25).Value = CType(HerstellerRabattText, [String])
            End If
            If (AngelegtAn.HasValue = True) Then
                command.Parameters(26).Value = CType(AngelegtAn.Value, Date)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (BruttoGewicht.HasValue = True) Then
                command.Parameters(27).Value = CType(BruttoGewicht.Value, [Decimal])
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (NettoGewicht.HasValue = True) Then
                command.Parameters(28).Value = CType(NettoGewicht.Value, [Decimal])
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (TaraGewicht.HasValue = True) Then
                command.Parameters(29).Value = CType(TaraGewicht.Value, [Decimal])
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (AngelegtAm.HasValue = True) Then
                command.Parameters(30).Value = CType(AngelegtAm.Value, Date)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (NichtBestellbar Is Nothing) Then
                command.Parameters(31).Value = Global.System.DBNull.Value
            Else
                command.Parameters(31).Value = CType(NichtBestellbar, Object)
            End If
            If (ProduktAktivOnline Is Nothing) Then
                command.Parameters(32).Value = Global.System.DBNull.Value
            Else
                command.Parameters(32).Value = CType(ProduktAktivOnline, Object)
            End If
            command.Parameters(33).Value = CType(Original_ArtNr, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function
    End Class

End Namespace
