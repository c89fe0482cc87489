Option Strict Off
Option Explicit On

Partial Public Class dtsInvoiceDetails
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class InvoiceDetails_ShipmentsDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnDetailsID As Global.System.Data.DataColumn
        
        Private columnRechnungsID As Global.System.Data.DataColumn
        
        Private columnRechnungsZeileID As Global.System.Data.DataColumn
        
        Private columnSendungsID As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnPreis_exkl As Global.System.Data.DataColumn
        
        Private columnPreis_inkl As Global.System.Data.DataColumn
        
        Private columnLeistungsdatum As Global.System.Data.DataColumn
        
        Private columnDepot As Global.System.Data.DataColumn
        
        Private columnTouren_Art As Global.System.Data.DataColumn
        
        Private columnSercice_Art As Global.System.Data.DataColumn
        
        Private columnFeeding As Global.System.Data.DataColumn
        
        Private columnOrig_Kundennummer As Global.System.Data.DataColumn
        
        Private columnKunden_Nummer As Global.System.Data.DataColumn
        
        Private columnEmpfänger_Adr As Global.System.Data.DataColumn
        
        Private columnFahrer_Empfänger_Adr As Global.System.Data.DataColumn
        
        Private columnSdg_Barcode As Global.System.Data.DataColumn
        
        Private columnOrig_Barcode As Global.System.Data.DataColumn
        
        Private columnReferenz_1 As Global.System.Data.DataColumn
        
        Private columnReferenz_2 As Global.System.Data.DataColumn
        
        Private columnSendungs_Status As Global.System.Data.DataColumn
        
        Private columnStatus_Stempel As Global.System.Data.DataColumn
        
        Private columnTourNummer As Global.System.Data.DataColumn
        
        Private columnColizahl_der_Sdg As Global.System.Data.DataColumn
        
        Private columnGesammtgewicht As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InvoiceDetails_Shipments"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DetailsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RechnungsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRechnungsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RechnungsZeileIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRechnungsZeileID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SendungsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSendungsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Preis_exklColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreis_exkl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Preis_inklColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreis_inkl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeistungsdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeistungsdatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Touren_ArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTouren_Art
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sercice_ArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSercice_Art
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FeedingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeeding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Orig_KundennummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrig_Kundennummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kunden_NummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKunden_Nummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Empfänger_AdrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpfänger_Adr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fahrer_Empfänger_AdrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFahrer_Empfänger_Adr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sdg_BarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSdg_Barcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Orig_BarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrig_Barcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Referenz_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenz_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Referenz_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenz_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sendungs_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSendungs_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Status_StempelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus_Stempel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TourNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTourNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Colizahl_der_SdgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColizahl_der_Sdg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GesammtgewichtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGesammtgewicht
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InvoiceDetails_ShipmentsRowChanging As InvoiceDetails_ShipmentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InvoiceDetails_ShipmentsRowChanged As InvoiceDetails_ShipmentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InvoiceDetails_ShipmentsRowDeleting As InvoiceDetails_ShipmentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InvoiceDetails_ShipmentsRowDeleted As InvoiceDetails_ShipmentsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDetailsID = New Global.System.Data.DataColumn("DetailsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailsID)
            Me.columnRechnungsID = New Global.System.Data.DataColumn("RechnungsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRechnungsID)
            Me.columnRechnungsZeileID = New Global.System.Data.DataColumn("RechnungsZeileID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRechnungsZeileID)
            Me.columnSendungsID = New Global.System.Data.DataColumn("SendungsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSendungsID)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnPreis_exkl = New Global.System.Data.DataColumn("Preis exkl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreis_exkl)
            Me.columnPreis_inkl = New Global.System.Data.DataColumn("Preis inkl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreis_inkl)
            Me.columnLeistungsdatum = New Global.System.Data.DataColumn("Leistungsdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeistungsdatum)
            Me.columnDepot = New Global.System.Data.DataColumn("Depot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepot)
            Me.columnTouren_Art = New Global.System.Data.DataColumn("Touren Art", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTouren_Art)
            Me.columnSercice_Art = New Global.System.Data.DataColumn("Sercice Art", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSercice_Art)
            Me.columnFeeding = New Global.System.Data.DataColumn("Feeding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeeding)
            Me.columnOrig_Kundennummer = New Global.System.Data.DataColumn("Orig Kundennummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrig_Kundennummer)
            Me.columnKunden_Nummer = New Global.System.Data.DataColumn("Kunden Nummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKunden_Nummer)
            Me.columnEmpfänger_Adr = New Global.System.Data.DataColumn("Empfänger Adr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpfänger_Adr)
            Me.columnFahrer_Empfänger_Adr = New Global.System.Data.DataColumn("Fahrer Empfänger Adr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFahrer_Empfänger_Adr)
            Me.columnSdg_Barcode = New Global.System.Data.DataColumn("Sdg Barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSdg_Barcode)
            Me.columnOrig_Barcode = New Global.System.Data.DataColumn("Orig Barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrig_Barcode)
            Me.columnReferenz_1 = New Global.System.Data.DataColumn("Referenz 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenz_1)
            Me.columnReferenz_2 = New Global.System.Data.DataColumn("Referenz 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenz_2)
            Me.columnSendungs_Status = New Global.System.Data.DataColumn("Sendungs Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSendungs_Status)
            Me.columnStatus_Stempel = New Global.System.Data.DataColumn("Status Stempel", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus_Stempel)
            Me.columnTourNummer = New Global.System.Data.DataColumn("TourNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTourNummer)
            Me.columnColizahl_der_Sdg = New Global.System.Data.DataColumn("Colizahl der Sdg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColizahl_der_Sdg)
            Me.columnGesammtgewicht = New Global.System.Data.DataColumn("Gesammtgewicht", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGesammtgewicht)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDetailsID}, true))
            Me.columnDetailsID.AutoIncrement = true
            Me.columnDetailsID.AutoIncrementSeed = -1
            Me.columnDetailsID.AutoIncrementStep = -1
            Me.columnDetailsID.AllowDBNull = false
            Me.columnDetailsID.ReadOnly = true
            Me.columnDetailsID.Unique = true
            Me.columnRechnungsID.AllowDBNull = false
            Me.columnRechnungsZeileID.AllowDBNull = false
            Me.columnSendungsID.AllowDBNull = false
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 3
            Me.columnPreis_inkl.ReadOnly = true
            Me.columnDepot.MaxLength = 6
            Me.columnTouren_Art.AllowDBNull = false
            Me.columnTouren_Art.MaxLength = 3
            Me.columnSercice_Art.AllowDBNull = false
            Me.columnSercice_Art.MaxLength = 3
            Me.columnFeeding.AllowDBNull = false
            Me.columnFeeding.MaxLength = 3
            Me.columnOrig_Kundennummer.ReadOnly = true
            Me.columnOrig_Kundennummer.MaxLength = 20
            Me.columnKunden_Nummer.MaxLength = 20
            Me.columnEmpfänger_Adr.ReadOnly = true
            Me.columnEmpfänger_Adr.MaxLength = 517
            Me.columnFahrer_Empfänger_Adr.ReadOnly = true
            Me.columnFahrer_Empfänger_Adr.MaxLength = 517
            Me.columnSdg_Barcode.MaxLength = 50
            Me.columnOrig_Barcode.MaxLength = 50
            Me.columnReferenz_1.MaxLength = 30
            Me.columnReferenz_2.MaxLength = 50
            Me.columnSendungs_Status.AllowDBNull = false
            Me.columnSendungs_Status.MaxLength = 3
            Me.columnTourNummer.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewInvoiceDetails_ShipmentsRow() As InvoiceDetails_ShipmentsRow
            Return CType(Me.NewRow,InvoiceDetails_ShipmentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvoiceDetails_ShipmentsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvoiceDetails_ShipmentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InvoiceDetails_ShipmentsRowChangedEvent) Is Nothing) Then
                RaiseEvent InvoiceDetails_ShipmentsRowChanged(Me, New InvoiceDetails_ShipmentsRowChangeEvent(CType(e.Row,InvoiceDetails_ShipmentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InvoiceDetails_ShipmentsRowChangingEvent) Is Nothing) Then
                RaiseEvent InvoiceDetails_ShipmentsRowChanging(Me, New InvoiceDetails_ShipmentsRowChangeEvent(CType(e.Row,InvoiceDetails_ShipmentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InvoiceDetails_ShipmentsRowDeletedEvent) Is Nothing) Then
                RaiseEvent InvoiceDetails_ShipmentsRowDeleted(Me, New InvoiceDetails_ShipmentsRowChangeEvent(CType(e.Row,InvoiceDetails_ShipmentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InvoiceDetails_ShipmentsRowDeletingEvent) Is Nothing) Then
                RaiseEvent InvoiceDetails_ShipmentsRowDeleting(Me, New InvoiceDetails_ShipmentsRowChangeEvent(CType(e.Row,InvoiceDetails_ShipmentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveInvoiceDetails_ShipmentsRow(ByVal row As InvoiceDetails_ShipmentsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dtsInvoiceDetails = New dtsInvoiceDetails()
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
            attribute2.FixedValue = "InvoiceDetails_ShipmentsDataTable"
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
    Partial Public Class InvoiceDetails_DetailNachweisDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDetailsID As Global.System.Data.DataColumn
        
        Private columnRechnungsID As Global.System.Data.DataColumn
        
        Private columnRechnungsZeileID As Global.System.Data.DataColumn
        
        Private columnTEXT As Global.System.Data.DataColumn
        
        Private columnBarcode As Global.System.Data.DataColumn
        
        Private columnReferenz_1 As Global.System.Data.DataColumn
        
        Private columnReferenz_2 As Global.System.Data.DataColumn
        
        Private columnGewicht As Global.System.Data.DataColumn
        
        Private columnPreis_exkl As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InvoiceDetails_DetailNachweis"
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
        Public ReadOnly Property DetailsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RechnungsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRechnungsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RechnungsZeileIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRechnungsZeileID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Referenz_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenz_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Referenz_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenz_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GewichtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGewicht
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Preis_exklColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreis_exkl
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As InvoiceDetails_DetailNachweisRow
            Get
                Return CType(Me.Rows(index),InvoiceDetails_DetailNachweisRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InvoiceDetails_DetailNachweisRowChanging As InvoiceDetails_DetailNachweisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InvoiceDetails_DetailNachweisRowChanged As InvoiceDetails_DetailNachweisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InvoiceDetails_DetailNachweisRowDeleting As InvoiceDetails_DetailNachweisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InvoiceDetails_DetailNachweisRowDeleted As InvoiceDetails_DetailNachweisRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddInvoiceDetails_DetailNachweisRow(ByVal row As InvoiceDetails_DetailNachweisRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddInvoiceDetails_DetailNachweisRow(ByVal RechnungsID As Integer, ByVal RechnungsZeileID As Integer, ByVal TEXT As String, ByVal Barcode As String, ByVal Referenz_1 As String, ByVal Referenz_2 As String, ByVal Gewicht As Decimal, ByVal Preis_exkl As Decimal) As InvoiceDetails_DetailNachweisRow
            Dim rowInvoiceDetails_DetailNachweisRow As InvoiceDetails_DetailNachweisRow = CType(Me.NewRow,InvoiceDetails_DetailNachweisRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RechnungsID, RechnungsZeileID, TEXT, Barcode, Referenz_1, Referenz_2, Gewicht, Preis_exkl}
            rowInvoiceDetails_DetailNachweisRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInvoiceDetails_DetailNachweisRow)
            Return rowInvoiceDetails_DetailNachweisRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDetailsID(ByVal DetailsID As Integer) As InvoiceDetails_DetailNachweisRow
            Return CType(Me.Rows.Find(New Object() {DetailsID}),InvoiceDetails_DetailNachweisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvoiceDetails_DetailNachweisDataTable = CType(MyBase.Clone,InvoiceDetails_DetailNachweisDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvoiceDetails_DetailNachweisDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDetailsID = MyBase.Columns("DetailsID")
            Me.columnRechnungsID = MyBase.Columns("RechnungsID")
            Me.columnRechnungsZeileID = MyBase.Columns("RechnungsZeileID")
            Me.columnTEXT = MyBase.Columns("TEXT")
            Me.columnBarcode = MyBase.Columns("Barcode")
            Me.columnReferenz_1 = MyBase.Columns("Referenz 1")
            Me.columnReferenz_2 = MyBase.Columns("Referenz 2")
            Me.columnGewicht = MyBase.Columns("Gewicht")
            Me.columnPreis_exkl = MyBase.Columns("Preis exkl")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDetailsID = New Global.System.Data.DataColumn("DetailsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailsID)
            Me.columnRechnungsID = New Global.System.Data.DataColumn("RechnungsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRechnungsID)
            Me.columnRechnungsZeileID = New Global.System.Data.DataColumn("RechnungsZeileID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRechnungsZeileID)
            Me.columnTEXT = New Global.System.Data.DataColumn("TEXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT)
            Me.columnBarcode = New Global.System.Data.DataColumn("Barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcode)
            Me.columnReferenz_1 = New Global.System.Data.DataColumn("Referenz 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenz_1)
            Me.columnReferenz_2 = New Global.System.Data.DataColumn("Referenz 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenz_2)
            Me.columnGewicht = New Global.System.Data.DataColumn("Gewicht", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGewicht)
            Me.columnPreis_exkl = New Global.System.Data.DataColumn("Preis exkl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreis_exkl)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDetailsID}, true))
            Me.columnDetailsID.AutoIncrement = true
            Me.columnDetailsID.AutoIncrementSeed = -1
            Me.columnDetailsID.AutoIncrementStep = -1
            Me.columnDetailsID.AllowDBNull = false
            Me.columnDetailsID.ReadOnly = true
            Me.columnDetailsID.Unique = true
            Me.columnRechnungsID.AllowDBNull = false
            Me.columnRechnungsZeileID.AllowDBNull = false
            Me.columnTEXT.ReadOnly = true
            Me.columnTEXT.MaxLength = 517
            Me.columnBarcode.ReadOnly = true
            Me.columnBarcode.MaxLength = 50
            Me.columnReferenz_1.ReadOnly = true
            Me.columnReferenz_1.MaxLength = 30
            Me.columnReferenz_2.ReadOnly = true
            Me.columnReferenz_2.MaxLength = 50
            Me.columnGewicht.ReadOnly = true
        End Sub
        
    End Class
    
End Class
