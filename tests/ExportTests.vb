''' <summary>
''' The CSV exports of the viewer on samples/invoice.xml, with the save dialog
''' answered by a file name in a new temporary folder; then GetUniqueFileName's branches.
''' </summary>
Public Class ExportTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance for each test, so every test gets its own empty folder. The "N"
    ''' format gives the Guid without hyphens, and Dispose deletes the folder with everything in it.
    ''' </summary>
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))

    Public Sub New()
        IO.Directory.CreateDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.Directory.Delete(folder, True)
    End Sub

    ''' <summary>Clicks the menu item with the given text, answering the save dialog.</summary>
    Private Function Export(ByVal menuItem As String, ByVal ParamArray fileNames() As String) As List(Of String)
        ' The answerer gets full paths inside the test folder, one for each click. The returned
        ' list holds the text of every message box it closed, and it stays readable after the
        ' answerer is disposed.
        Using viewer As frmInvoiceViewer = ViewerTests.Open(ViewerTests.SamplePath), answerer As New DialogAnswerer(fileNames.Select(Function(n) IO.Path.Combine(folder, n)).ToArray())
            ' The items of all three context menus are flattened, so Single fails if no item has
            ' the text or if more than one has it.
            Dim items = {viewer.ContextMenuStrip1, viewer.ContextMenuStripSendungsDetails, viewer.ContextMenuStripDetailnachweise}.SelectMany(Function(m) m.Items.Cast(Of ToolStripItem))
            For i As Integer = 1 To fileNames.Length
                items.Single(Function(item) item.Text = menuItem).PerformClick()
            Next
            Return answerer.Messages
        End Using
    End Function

    Private Function Lines(ByVal fileName As String) As String()
        Return IO.File.ReadAllLines(IO.Path.Combine(folder, fileName), Text.Encoding.UTF8)
    End Function

    Private Function Files() As String()
        Return IO.Directory.GetFiles(folder).Select(Function(f) IO.Path.GetFileName(f)).OrderBy(Function(f) f).ToArray()
    End Function

    <Fact>
    Public Sub LinesExportWritesEveryLineAndATakenNameGets001()
        ' Asking for the same name twice shows the numbering. The invoice ID and table name are
        ' inserted before the extension, and because the second save finds that name taken, it
        ' gets _001. No message box may appear.
        Assert.Empty(Export("Rechnungszeilen exportieren (CSV)", "zeilen.csv", "zeilen.csv"))

        Assert.Equal({"zeilen_5001_InvoiceDetails_RechZeile.csv", "zeilen_5001_InvoiceDetails_RechZeile_001.csv"}, Files())
        ' ";" in a value becomes ",", a line break ", ", a null an empty field; no header.
        Dim expected As String() = {"70011;5001;01.10.2026;Paketversand, Inland;Hans Meier, Dorfstrasse 3, 3000 Bern;2;Stk;12.50;25.00;",
                                    "70012;5001;15.10.2026;Expresszuschlag;;1;Stk;9.50;9.50;",
                                    "70021;5002;20.10.2026;Paketversand;Anna Keller, Gasse 7, 4000 Basel;1;Stk;80.00;80.00;"}
        ' Both files hold the lines of invoices 5001 and 5002, so this export is not limited to
        ' the selected invoice. Only the file name carries 5001.
        Assert.Equal(expected, Lines("zeilen_5001_InvoiceDetails_RechZeile.csv"))
        Assert.Equal(expected, Lines("zeilen_5001_InvoiceDetails_RechZeile_001.csv"))
    End Sub

    <Fact>
    Public Sub ShipmentsExportWritesEveryShipment()
        Export("Sendungsdetails exportieren (CSV)", "sendungen.csv")

        Dim written As String() = Lines("sendungen_5001_InvoiceDetails_Shipments.csv")
        ' Field 3 is the shipment ID. All four shipments of both invoices are written.
        Assert.Equal({"900001", "900002", "900003", "900004"}, written.Select(Function(l) l.Split(";"c)(3)))
        Assert.StartsWith("4;5002;70021;900004;PAK;80.00;", written(3))
    End Sub

    <Fact>
    Public Sub DetailRecordsExportWritesEveryDetailRecord()
        Export("sämtliche Detailnachweise exportieren (CSV)", "details.csv")

        Assert.Equal({"11;5001;70011;Paket 0-5 kg;CH0001;3.2;12.50;",
                      "12;5001;70011;Paket 0-5 kg;CH0002;4.8;12.50;",
                      "13;5001;70012;Express;CH0003;1.1;9.50;",
                      "14;5002;70021;Paket 20-30 kg;CH0004;24.0;80.00;"}, Lines("details_5001_InvoiceDetails_DetailNachweis.csv"))
    End Sub

    <Fact>
    Public Sub ExportAllWritesOneFilePerTableWithRows()
        ' Every field is followed by ";". The processing row's ID and status plus its three null
        ' columns give "5001;OK;;;;".
        Assert.Empty(Export("Export als CSV", "rechnung.csv"))

        Assert.Equal({"rechnung_5001_InvoiceDetails_DetailNachweis.csv", "rechnung_5001_InvoiceDetails_Invoice.csv",
                      "rechnung_5001_InvoiceDetails_RechZeile.csv", "rechnung_5001_InvoiceDetails_Shipments.csv",
                      "rechnung_5001_InvoiceDetails_Zusatzleistungen.csv", "rechnung_5001_tb_InvoiceDetails_Processing.csv"}, Files())
        Assert.Equal({"5001;OK;;;;"}, Lines("rechnung_5001_tb_InvoiceDetails_Processing.csv"))
        Assert.Equal(2, Lines("rechnung_5001_InvoiceDetails_Invoice.csv").Length)
        ' Three rows are written here, while the viewer's tab for invoice 5001 lists only two of
        ' them.
        Assert.Equal(3, Lines("rechnung_5001_InvoiceDetails_Zusatzleistungen.csv").Length)
    End Sub

    <Fact>
    Public Sub GetUniqueFileNameKeepsAFreeNameAndNumbersATakenOne()
        ' A free name comes back unchanged. A taken one gets _001 before the extension, and if
        ' that is taken too, the count goes on to _002.
        Dim name As String = IO.Path.Combine(folder, "a_5001_T.csv")
        Assert.Equal(name, frmInvoiceViewer.GetUniqueFileName(name))

        IO.File.WriteAllText(name, "")
        Assert.Equal(IO.Path.Combine(folder, "a_5001_T_001.csv"), frmInvoiceViewer.GetUniqueFileName(name))

        IO.File.WriteAllText(IO.Path.Combine(folder, "a_5001_T_001.csv"), "")
        Assert.Equal(IO.Path.Combine(folder, "a_5001_T_002.csv"), frmInvoiceViewer.GetUniqueFileName(name))
    End Sub
End Class
