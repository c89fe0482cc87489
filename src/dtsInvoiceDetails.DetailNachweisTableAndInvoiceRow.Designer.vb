Option Strict Off
Option Explicit On

Partial Public Class dtsInvoiceDetails
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InvoiceDetails_DetailNachweisDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewInvoiceDetails_DetailNachweisRow() As InvoiceDetails_DetailNachweisRow
            Return CType(Me.NewRow,InvoiceDetails_DetailNachweisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvoiceDetails_DetailNachweisRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvoiceDetails_DetailNachweisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InvoiceDetails_DetailNachweisRowChangedEvent) Is Nothing) Then
                RaiseEvent InvoiceDetails_DetailNachweisRowChanged(Me, New InvoiceDetails_DetailNachweisRowChangeEvent(CType(e.Row,InvoiceDetails_DetailNachweisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InvoiceDetails_DetailNachweisRowChangingEvent) Is Nothing) Then
                RaiseEvent InvoiceDetails_DetailNachweisRowChanging(Me, New InvoiceDetails_DetailNachweisRowChangeEvent(CType(e.Row,InvoiceDetails_DetailNachweisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InvoiceDetails_DetailNachweisRowDeletedEvent) Is Nothing) Then
                RaiseEvent InvoiceDetails_DetailNachweisRowDeleted(Me, New InvoiceDetails_DetailNachweisRowChangeEvent(CType(e.Row,InvoiceDetails_DetailNachweisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InvoiceDetails_DetailNachweisRowDeletingEvent) Is Nothing) Then
                RaiseEvent InvoiceDetails_DetailNachweisRowDeleting(Me, New InvoiceDetails_DetailNachweisRowChangeEvent(CType(e.Row,InvoiceDetails_DetailNachweisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveInvoiceDetails_DetailNachweisRow(ByVal row As InvoiceDetails_DetailNachweisRow)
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
            attribute2.FixedValue = "InvoiceDetails_DetailNachweisDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InvoiceDetails_InvoiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableInvoiceDetails_Invoice As InvoiceDetails_InvoiceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvoiceDetails_Invoice = CType(Me.Table,InvoiceDetails_InvoiceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableInvoiceDetails_Invoice.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vAdrNr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.vAdrNrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vAdrNr' in table 'InvoiceDetails_Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.vAdrNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vrAdrNrData() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.vrAdrNrDataColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vrAdrNrData' in table 'InvoiceDetails_Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.vrAdrNrDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.VName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VName1' in table 'InvoiceDetails_Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.VName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.VName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VName2' in table 'InvoiceDetails_Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.VName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VStrasse() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.VStrasseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VStrasse' in table 'InvoiceDetails_Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.VStrasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VLKZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.VLKZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VLKZ' in table 'InvoiceDetails_Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.VLKZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPLZ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.VPLZColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPLZ' in table 'InvoiceDetails_Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.VPLZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOrt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.VOrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOrt' in table 'InvoiceDetails_Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.VOrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property periode_von() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.periode_vonColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'periode_von' in table 'InvoiceDetails_Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.periode_vonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property periode_bis() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.periode_bisColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'periode_bis' in table 'InvoiceDetails_Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.periode_bisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RechnungAdresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.RechnungAdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RechnungAdresse' in table 'InvoiceDetails_Invoice' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.RechnungAdresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VRZahlungsziel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.VRZahlungszielColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VRZahlungsziel' in table 'InvoiceDetails_Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.VRZahlungszielColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VRZahlungszielSkonto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.VRZahlungszielSkontoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VRZahlungszielSkonto' in table 'InvoiceDetails_Invoice' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.VRZahlungszielSkontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VRLSV() As Boolean
            Get
                Return CType(Me(Me.tableInvoiceDetails_Invoice.VRLSVColumn),Boolean)
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.VRLSVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VRCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.VRCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VRCurrency' in table 'InvoiceDetails_Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.VRCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VRCurrencyFactor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.VRCurrencyFactorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VRCurrencyFactor' in table 'InvoiceDetails_Invoice' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.VRCurrencyFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VBank() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.VBankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VBank' in table 'InvoiceDetails_Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.VBankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VRRechnungsZusatz() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.VRRechnungsZusatzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VRRechnungsZusatz' in table 'InvoiceDetails_Invoice' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.VRRechnungsZusatzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VRSkonto() As Boolean
            Get
                Return CType(Me(Me.tableInvoiceDetails_Invoice.VRSkontoColumn),Boolean)
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.VRSkontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_RechnungsStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.ID_RechnungsStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_RechnungsStatus' in table 'InvoiceDetails_Invoice' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.ID_RechnungsStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property createdBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.createdByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'createdBy' in table 'InvoiceDetails_Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.createdByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property timeStamp() As Date
            Get
                Return CType(Me(Me.tableInvoiceDetails_Invoice.timeStampColumn),Date)
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.timeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FakturawegID() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.FakturawegIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturawegID' in table 'InvoiceDetails_Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.FakturawegIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FakturaTyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceDetails_Invoice.FakturaTypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaTyp' in table 'InvoiceDetails_Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceDetails_Invoice.FakturaTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvAdrNrNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceDetails_Invoice.vAdrNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvAdrNrNull()
            Me(Me.tableInvoiceDetails_Invoice.vAdrNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvrAdrNrDataNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceDetails_Invoice.vrAdrNrDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvrAdrNrDataNull()
            Me(Me.tableInvoiceDetails_Invoice.vrAdrNrDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVName1Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceDetails_Invoice.VName1Column)
        End Function
        
    End Class
    
End Class
