Partial Public Class dtsInvoiceDetails
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InvoiceDetails_RechZeileRow
        Inherits Global.System.Data.DataRow
        
        Private tableInvoiceDetails_RechZeile As InvoiceDetails_RechZeileDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvoiceDetails_RechZeile = CType(Me.Table,InvoiceDetails_RechZeileDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMwStNull()
            Me(Me.tableInvoiceDetails_RechZeile.MwStColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPreis_exklNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceDetails_RechZeile.Preis_exklColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPreis_exklNull()
            Me(Me.tableInvoiceDetails_RechZeile.Preis_exklColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tb_InvoiceDetails_ProcessingRow
        Inherits Global.System.Data.DataRow
        
        Private tabletb_InvoiceDetails_Processing As tb_InvoiceDetails_ProcessingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletb_InvoiceDetails_Processing = CType(Me.Table,tb_InvoiceDetails_ProcessingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_Rechnung() As Integer
            Get
                Return CType(Me(Me.tabletb_InvoiceDetails_Processing.ID_RechnungColumn),Integer)
            End Get
            Set
                Me(Me.tabletb_InvoiceDetails_Processing.ID_RechnungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_Status() As String
            Get
                Return CType(Me(Me.tabletb_InvoiceDetails_Processing.ID_StatusColumn),String)
            End Get
            Set
                Me(Me.tabletb_InvoiceDetails_Processing.ID_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property val01() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_InvoiceDetails_Processing.val01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val01' in table 'tb_InvoiceDetails_Processing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_InvoiceDetails_Processing.val01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property val02() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_InvoiceDetails_Processing.val02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val02' in table 'tb_InvoiceDetails_Processing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_InvoiceDetails_Processing.val02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExportPath() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb_InvoiceDetails_Processing.ExportPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExportPath' in table 'tb_InvoiceDetails_Processing' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletb_InvoiceDetails_Processing.ExportPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isval01Null() As Boolean
            Return Me.IsNull(Me.tabletb_InvoiceDetails_Processing.val01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setval01Null()
            Me(Me.tabletb_InvoiceDetails_Processing.val01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isval02Null() As Boolean
            Return Me.IsNull(Me.tabletb_InvoiceDetails_Processing.val02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setval02Null()
            Me(Me.tabletb_InvoiceDetails_Processing.val02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExportPathNull() As Boolean
            Return Me.IsNull(Me.tabletb_InvoiceDetails_Processing.ExportPathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExportPathNull()
            Me(Me.tabletb_InvoiceDetails_Processing.ExportPathColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InvoiceDetails_ShipmentsRow
        Inherits Global.System.Data.DataRow
        
        Private tableInvoiceDetails_Shipments As InvoiceDetails_ShipmentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvoiceDetails_Shipments = CType(Me.Table,InvoiceDetails_ShipmentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailsID() As Integer
            Get
                Return CType(Me(Me.tableInvoiceDetails_Shipments.DetailsIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.DetailsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RechnungsID() As Integer
            Get
                Return CType(Me(Me.tableInvoiceDetails_Shipments.RechnungsIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.RechnungsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RechnungsZeileID() As Integer
            Get
                Return CType(Me(Me.tableInvoiceDetails_Shipments.RechnungsZeileIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.RechnungsZeileIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SendungsID() As Integer
            Get
                Return CType(Me(Me.tableInvoiceDetails_Shipments.SendungsIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.SendungsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Type() As String
            Get
                Return CType(Me(Me.tableInvoiceDetails_Shipments.TypeColumn),String)
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Preis_exkl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Shipments.Preis_exklColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Preis exkl' in table 'InvoiceDetails_Shipments' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.Preis_exklColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Preis_inkl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Shipments.Preis_inklColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Preis inkl' in table 'InvoiceDetails_Shipments' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.Preis_inklColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Leistungsdatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Shipments.LeistungsdatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Leistungsdatum' in table 'InvoiceDetails_Shipments' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.LeistungsdatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Depot() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Shipments.DepotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Depot' in table 'InvoiceDetails_Shipments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.DepotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Touren_Art() As String
            Get
                Return CType(Me(Me.tableInvoiceDetails_Shipments.Touren_ArtColumn),String)
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.Touren_ArtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sercice_Art() As String
            Get
                Return CType(Me(Me.tableInvoiceDetails_Shipments.Sercice_ArtColumn),String)
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.Sercice_ArtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feeding() As String
            Get
                Return CType(Me(Me.tableInvoiceDetails_Shipments.FeedingColumn),String)
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.FeedingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Orig_Kundennummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Shipments.Orig_KundennummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Orig Kundennummer' in table 'InvoiceDetails_Shipments' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.Orig_KundennummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kunden_Nummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Shipments.Kunden_NummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kunden Nummer' in table 'InvoiceDetails_Shipments' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.Kunden_NummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Empfänger_Adr() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Shipments.Empfänger_AdrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empfänger Adr' in table 'InvoiceDetails_Shipments' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.Empfänger_AdrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fahrer_Empfänger_Adr() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Shipments.Fahrer_Empfänger_AdrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fahrer Empfänger Adr' in table 'InvoiceDetails_Shipments'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.Fahrer_Empfänger_AdrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sdg_Barcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Shipments.Sdg_BarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sdg Barcode' in table 'InvoiceDetails_Shipments' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.Sdg_BarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Orig_Barcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Shipments.Orig_BarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Orig Barcode' in table 'InvoiceDetails_Shipments' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.Orig_BarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Referenz_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Shipments.Referenz_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Referenz 1' in table 'InvoiceDetails_Shipments' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.Referenz_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Referenz_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Shipments.Referenz_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Referenz 2' in table 'InvoiceDetails_Shipments' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.Referenz_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sendungs_Status() As String
            Get
                Return CType(Me(Me.tableInvoiceDetails_Shipments.Sendungs_StatusColumn),String)
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.Sendungs_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status_Stempel() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Shipments.Status_StempelColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status Stempel' in table 'InvoiceDetails_Shipments' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.Status_StempelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TourNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Shipments.TourNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TourNummer' in table 'InvoiceDetails_Shipments' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.TourNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Colizahl_der_Sdg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Shipments.Colizahl_der_SdgColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colizahl der Sdg' in table 'InvoiceDetails_Shipments' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.Colizahl_der_SdgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gesammtgewicht() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Shipments.GesammtgewichtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gesammtgewicht' in table 'InvoiceDetails_Shipments' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Shipments.GesammtgewichtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPreis_exklNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceDetails_Shipments.Preis_exklColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPreis_exklNull()
            Me(Me.tableInvoiceDetails_Shipments.Preis_exklColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPreis_inklNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceDetails_Shipments.Preis_inklColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPreis_inklNull()
            Me(Me.tableInvoiceDetails_Shipments.Preis_inklColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeistungsdatumNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceDetails_Shipments.LeistungsdatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeistungsdatumNull()
            Me(Me.tableInvoiceDetails_Shipments.LeistungsdatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepotNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceDetails_Shipments.DepotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepotNull()
            Me(Me.tableInvoiceDetails_Shipments.DepotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOrig_KundennummerNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceDetails_Shipments.Orig_KundennummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOrig_KundennummerNull()
            Me(Me.tableInvoiceDetails_Shipments.Orig_KundennummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKunden_NummerNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceDetails_Shipments.Kunden_NummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKunden_NummerNull()
            Me(Me.tableInvoiceDetails_Shipments.Kunden_NummerColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class InvoiceDetails_DetailNachweisRow
        Inherits Global.System.Data.DataRow
        
        Private tableInvoiceDetails_DetailNachweis As InvoiceDetails_DetailNachweisDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvoiceDetails_DetailNachweis = CType(Me.Table,InvoiceDetails_DetailNachweisDataTable)
        End Sub
    End Class
    
End Class
