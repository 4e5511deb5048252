Option Strict Off
Option Explicit On

Partial Public Class dsLager
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _grartikel_lagerbestandRow
        Inherits Global.System.Data.DataRow
        
        Private _tablegrartikel_lagerbestand As _grartikel_lagerbestandDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property artikelLagerID() As Integer
            Get
                Return CType(Me(Me._tablegrartikel_lagerbestand.artikelLagerIDColumn),Integer)
            End Get
            Set
                Me(Me._tablegrartikel_lagerbestand.artikelLagerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArtNr() As Integer
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbestand.ArtNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtNr' in table 'grartikel-lagerbestand' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbestand.ArtNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LagerOrt() As Integer
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbestand.LagerOrtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LagerOrt' in table 'grartikel-lagerbestand' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbestand.LagerOrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LagerBestand() As Integer
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbestand.LagerBestandColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LagerBestand' in table 'grartikel-lagerbestand' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbestand.LagerBestandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReserviertStk() As Integer
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbestand.ReserviertStkColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReserviertStk' in table 'grartikel-lagerbestand' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbestand.ReserviertStkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxStk() As Integer
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbestand.MaxStkColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxStk' in table 'grartikel-lagerbestand' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbestand.MaxStkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AktuellerWert() As Double
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbestand.AktuellerWertColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AktuellerWert' in table 'grartikel-lagerbestand' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbestand.AktuellerWertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LagerKosten() As Double
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbestand.LagerKostenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LagerKosten' in table 'grartikel-lagerbestand' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbestand.LagerKostenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbestand.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'grartikel-lagerbestand' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbestand.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Einheiten() As Double
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbestand.EinheitenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Einheiten' in table 'grartikel-lagerbestand' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbestand.EinheitenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GewichtBrutto() As Double
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbestand.GewichtBruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GewichtBrutto' in table 'grartikel-lagerbestand' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbestand.GewichtBruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GewichtNetto() As Double
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbestand.GewichtNettoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GewichtNetto' in table 'grartikel-lagerbestand' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbestand.GewichtNettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GewichtTara() As Double
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbestand.GewichtTaraColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GewichtTara' in table 'grartikel-lagerbestand' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbestand.GewichtTaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grartikelRow() As grartikelRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("grartikel-lagerbestand_ibfk_2")),grartikelRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("grartikel-lagerbestand_ibfk_2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _grartikel_lagerortRow() As _grartikel_lagerortRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("grartikel-lagerbestand_ibfk_1")),_grartikel_lagerortRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("grartikel-lagerbestand_ibfk_1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsArtNrNull() As Boolean
            Return Me.IsNull(Me._tablegrartikel_lagerbestand.ArtNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetArtNrNull()
            Me(Me._tablegrartikel_lagerbestand.ArtNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLagerOrtNull() As Boolean
            Return Me.IsNull(Me._tablegrartikel_lagerbestand.LagerOrtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLagerOrtNull()
            Me(Me._tablegrartikel_lagerbestand.LagerOrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLagerBestandNull() As Boolean
            Return Me.IsNull(Me._tablegrartikel_lagerbestand.LagerBestandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLagerBestandNull()
            Me(Me._tablegrartikel_lagerbestand.LagerBestandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReserviertStkNull() As Boolean
            Return Me.IsNull(Me._tablegrartikel_lagerbestand.ReserviertStkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReserviertStkNull()
            Me(Me._tablegrartikel_lagerbestand.ReserviertStkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaxStkNull() As Boolean
            Return Me.IsNull(Me._tablegrartikel_lagerbestand.MaxStkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaxStkNull()
            Me(Me._tablegrartikel_lagerbestand.MaxStkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAktuellerWertNull() As Boolean
            Return Me.IsNull(Me._tablegrartikel_lagerbestand.AktuellerWertColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAktuellerWertNull()
            Me(Me._tablegrartikel_lagerbestand.AktuellerWertColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLagerKostenNull() As Boolean
            Return Me.IsNull(Me._tablegrartikel_lagerbestand.LagerKostenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLagerKostenNull()
            Me(Me._tablegrartikel_lagerbestand.LagerKostenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumNull() As Boolean
            Return Me.IsNull(Me._tablegrartikel_lagerbestand.DatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumNull()
            Me(Me._tablegrartikel_lagerbestand.DatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEinheitenNull() As Boolean
            Return Me.IsNull(Me._tablegrartikel_lagerbestand.EinheitenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEinheitenNull()
            Me(Me._tablegrartikel_lagerbestand.EinheitenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGewichtBruttoNull() As Boolean
            Return Me.IsNull(Me._tablegrartikel_lagerbestand.GewichtBruttoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGewichtBruttoNull()
            Me(Me._tablegrartikel_lagerbestand.GewichtBruttoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGewichtNettoNull() As Boolean
            Return Me.IsNull(Me._tablegrartikel_lagerbestand.GewichtNettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGewichtNettoNull()
            Me(Me._tablegrartikel_lagerbestand.GewichtNettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGewichtTaraNull() As Boolean
            Return Me.IsNull(Me._tablegrartikel_lagerbestand.GewichtTaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGewichtTaraNull()
            Me(Me._tablegrartikel_lagerbestand.GewichtTaraColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _grartikel_lagerbewegungRow
        Inherits Global.System.Data.DataRow
        
        Private _tablegrartikel_lagerbewegung As _grartikel_lagerbewegungDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tablegrartikel_lagerbewegung = CType(Me.Table,_grartikel_lagerbewegungDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me._tablegrartikel_lagerbewegung.IdColumn),Integer)
            End Get
            Set
                Me(Me._tablegrartikel_lagerbewegung.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbewegung.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'grartikel-lagerbewegung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbewegung.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArtNr() As Integer
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbewegung.ArtNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtNr' in table 'grartikel-lagerbewegung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbewegung.ArtNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Eingang() As Integer
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbewegung.EingangColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eingang' in table 'grartikel-lagerbewegung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbewegung.EingangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ausgang() As Integer
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbewegung.AusgangColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ausgang' in table 'grartikel-lagerbewegung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbewegung.AusgangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreisEingang() As Decimal
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbewegung.PreisEingangColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreisEingang' in table 'grartikel-lagerbewegung' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbewegung.PreisEingangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PreisAusgang() As Decimal
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbewegung.PreisAusgangColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreisAusgang' in table 'grartikel-lagerbewegung' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbewegung.PreisAusgangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vorgangstyp() As String
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbewegung.VorgangstypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vorgangstyp' in table 'grartikel-lagerbewegung' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbewegung.VorgangstypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vorgangsnummer() As Integer
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbewegung.VorgangsnummerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vorgangsnummer' in table 'grartikel-lagerbewegung' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbewegung.VorgangsnummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LagerKosten() As Double
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbewegung.LagerKostenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LagerKosten' in table 'grartikel-lagerbewegung' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbewegung.LagerKostenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lagerort() As Integer
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbewegung.LagerortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lagerort' in table 'grartikel-lagerbewegung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbewegung.LagerortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Einheiten() As Double
            Get
                Try 
                    Return CType(Me(Me._tablegrartikel_lagerbewegung.EinheitenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Einheiten' in table 'grartikel-lagerbewegung' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tablegrartikel_lagerbewegung.EinheitenColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
