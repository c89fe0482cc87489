''' <summary>
''' An invoice built in the typed data set dtsInvoiceDetails.
''' </summary>
Public Class DataSetTests

    ''' <summary>
    ''' The typed set declares exactly these five tables in this order, so any further table a
    ''' loaded invoice file brings, such as the extra table the export and viewer tests meet, lies
    ''' outside this list.
    ''' </summary>
    <Fact>
    Public Sub TypedTablesAddRowsAndFindThemByKey()
        Dim dts As New dtsInvoiceDetails
        Assert.Equal({"InvoiceDetails_Invoice", "InvoiceDetails_RechZeile", "InvoiceDetails_Shipments", "InvoiceDetails_DetailNachweis", "tb_InvoiceDetails_Processing"},
                     dts.Tables.Cast(Of DataTable).Select(Function(t) t.TableName))

        ' The Add...Row methods take the column values by position in the table's column order and
        ' return the added row.
        Dim invoice As dtsInvoiceDetails.InvoiceDetails_InvoiceRow = dts.InvoiceDetails_Invoice.AddInvoiceDetails_InvoiceRow(
            10234, 0, "Muster Versand AG", "", "Bahnhofstrasse 12", "CH", 8001, "Zürich", #10/1/2026#, #10/31/2026#, "Muster Versand AG",
            30, 10, False, "CHF", 1, "", "", False, "OK", "test", #11/3/2026#, "", "")
        ' The line row is tied to its invoice by passing invoice.ID first. Its own key is not
        ' among the arguments, so it is read back from the added row.
        Dim line As dtsInvoiceDetails.InvoiceDetails_RechZeileRow = dts.InvoiceDetails_RechZeile.AddInvoiceDetails_RechZeileRow(
            invoice.ID, "01.10.2026", "A", "N", "Paketversand", "", "", 2, 8, "Stk", 12.5D, 0, 25D)
        Dim detail As dtsInvoiceDetails.InvoiceDetails_DetailNachweisRow = dts.InvoiceDetails_DetailNachweis.AddInvoiceDetails_DetailNachweisRow(
            invoice.ID, CInt(line("RechungsZeilenID")), "Paket", "CH0001", "", "", 3.2D, 12.5D)
        ' The last three arguments are Nothing, so those columns hold null; the assertion on
        ' Isval01Null checks this.
        Dim processing As dtsInvoiceDetails.tb_InvoiceDetails_ProcessingRow = dts.tb_InvoiceDetails_Processing.Addtb_InvoiceDetails_ProcessingRow(invoice.ID, "OK", Nothing, Nothing, Nothing)

        Dim added As New List(Of DataRowAction)
        ' The handler records the action of every RowChanged event. Only one Add is expected, so
        ' setting fields on the detached row below must raise none; only Rows.Add does.
        AddHandler dts.InvoiceDetails_Shipments.InvoiceDetails_ShipmentsRowChanged, Sub(sender, e) added.Add(e.Action)
        ' DetailsID is never set here, so the value expected for it further down is the one the
        ' new row starts with.
        Dim shipment As dtsInvoiceDetails.InvoiceDetails_ShipmentsRow = dts.InvoiceDetails_Shipments.NewInvoiceDetails_ShipmentsRow()
        shipment.RechnungsID = invoice.ID
        shipment.RechnungsZeileID = CInt(line("RechungsZeilenID"))
        shipment.SendungsID = 900001
        shipment.Type = "PAK"
        shipment.Touren_Art = "T"
        shipment.Sercice_Art = "S"
        shipment.Feeding = "F"
        shipment.Sendungs_Status = "OK"
        dts.InvoiceDetails_Shipments.Rows.Add(shipment)

        ' FindBy... looks rows up by primary key and must return the very row objects that were
        ' added, not copies.
        Assert.Same(invoice, dts.InvoiceDetails_Invoice.FindByID(invoice.ID))
        Assert.Same(line, dts.InvoiceDetails_RechZeile.FindByRechungsZeilenID(CInt(line("RechungsZeilenID"))))
        Assert.Same(detail, dts.InvoiceDetails_DetailNachweis.FindByDetailsID(CInt(detail("DetailsID"))))
        Assert.Equal("Zürich", invoice.VOrt)
        Assert.Equal(#11/3/2026#, invoice.timeStamp)
        ' CStr of a Boolean gives "True", which lets both values be compared as strings.
        Assert.Equal({"OK", "True"}, {processing.ID_Status, CStr(processing.Isval01Null())})
        Assert.Equal(-1, shipment.DetailsID)
        Assert.Equal(DataRowAction.Add, added.Single())
    End Sub

    <Fact>
    Public Sub ProcessingRowsNeedInvoiceAndStatus()
        Dim dts As New dtsInvoiceDetails
        ' A Nothing status throws, and the zero count after it shows that the failing add left no
        ' row behind.
        Assert.Throws(Of NoNullAllowedException)(Sub() dts.tb_InvoiceDetails_Processing.Addtb_InvoiceDetails_ProcessingRow(5001, Nothing, "a", "b", "c"))
        Assert.Equal(0, dts.tb_InvoiceDetails_Processing.Count)
    End Sub
End Class
