<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opening and browsing samples/invoice.xml (invoices 5001 with lines 70011 and 70012, and
''' 5002 with line 70021), through the viewer as the start creates it.
''' </summary>
Public Class ViewerTests

    ''' <summary>
    ''' The sample is looked for beside the test assembly, so it has to be copied to the output
    ''' folder.
    ''' </summary>
    Friend Shared ReadOnly SamplePath As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "invoice.xml")

    ''' <summary>
    ''' Opens an invoice file the way Sub Main does, and shows the window. A load error fails the
    ''' test instead of leaving its message box open.
    ''' </summary>
    Friend Shared Function Open(ByVal path As String) As frmInvoiceViewer
        ' A load error would open a message box inside the constructor. The answerer closes and
        ' records it, so Assert.Empty fails the test instead of leaving it hanging. The answerer
        ' is disposed before returning, so later dialogs need their own.
        Using answerer As New DialogAnswerer()
            Dim viewer As New frmInvoiceViewer(path, IO.Path.GetFileName(path))
            Assert.Empty(answerer.Messages)
            viewer.Show()
            ' DoEvents handles the messages that Show queued, so the bindings are filled before
            ' the caller reads any control.
            Application.DoEvents()
            Return viewer
        End Using
    End Function

    Private Shared Function Counts(ByVal viewer As frmInvoiceViewer) As String
        ' These three tab titles carry row counts in brackets, so joining them checks all the
        ' counts in one comparison.
        Return viewer.tabRechnungszeilen.Text & " " & viewer.tabDetailSendung.Text & " " & viewer.tabDetailnachweis.Text
    End Function

    <Fact>
    Public Sub OpeningTheFileShowsIdsFirstHeaderTotalsAndTabCounts()
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' The expected currency strings depend on en-US formatting. The old culture is restored in
        ' Finally because the tests run one after another on shared state.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Try
            Using viewer As frmInvoiceViewer = Open(SamplePath)
                Assert.Equal("Rechnung [invoice.xml]", viewer.Text)
                Assert.Equal("invoice.xml", viewer.fileName)
                Assert.Equal({"5001", "5002"}, viewer.IDListBox.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("ID"))))
                ' The first invoice in the list is the one selected on opening.
                Assert.Equal("5001", viewer.getRechungsID)
                Assert.Equal(2, viewer.getDTS.Tables("InvoiceDetails_Invoice").Rows.Count)
                Assert.Equal({"10234", "Muster Versand AG", "Abteilung Logistik", "Bahnhofstrasse 12", "8001", "Zürich"},
                             {viewer.TextBox1.Text, viewer.VName1TextBox.Text, viewer.VName2TextBox.Text, viewer.VStrasseTextBox.Text, viewer.VPLZTextBox.Text, viewer.VOrtTextBox.Text})
                Assert.Equal("Muster Versand AG" & vbCrLf & "Postfach 120" & vbCrLf & "8001 Zürich", viewer.RechnungAdresseTextBox.Text)
                Assert.Equal({#10/1/2026#, #10/31/2026#, #11/3/2026#},
                             {viewer.Periode_vonDateTimePicker.Value.Date, viewer.Periode_bisDateTimePicker.Value.Date, viewer.DateTimePicker1.Value.Date})
                ' The total is the sum of the other three: 1234.50 + 61.73 + 99.99 = 1396.22.
                Assert.Equal({"$1,234.50", "$61.73", "$99.99", "$1,396.22"},
                             {viewer.txtInvoiceSum.Text, viewer.txtInvoiceFSC.Text, viewer.txtInvoiceMWST.Text, viewer.txtInvoiceSumMWST.Text})
                Assert.Equal("Zeilen (2) Sendungsdetails (2) Detailnachweis (2)", Counts(viewer))
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub ChoosingAnotherInvoiceSwitchesHeaderLinesAndTheirChildren()
        Using viewer As frmInvoiceViewer = Open(SamplePath)
            ' Setting SelectedIndex alone only posts the change; DoEvents lets the header, the
            ' lines and their children follow it.
            viewer.IDListBox.SelectedIndex = 1
            Application.DoEvents()

            Assert.Equal("5002", viewer.getRechungsID)
            Assert.Equal("Beispiel GmbH", viewer.VName1TextBox.Text)
            Assert.Equal("Zeilen (1) Sendungsdetails (1) Detailnachweis (1)", Counts(viewer))
            Assert.All(viewer.InvoiceDetails_ShipmentsBindingSource.Cast(Of DataRowView), Sub(r) Assert.Equal(70021, r("RechnungsZeileID")))
            Assert.All(viewer.InvoiceDetails_DetailNachweisBindingSource.Cast(Of DataRowView), Sub(r) Assert.Equal(70021, r("RechnungsZeileID")))

            viewer.IDListBox.SelectedIndex = 0
            Application.DoEvents()
            Assert.Equal("Muster Versand AG", viewer.VName1TextBox.Text)
            Assert.Equal("Zeilen (2) Sendungsdetails (2) Detailnachweis (2)", Counts(viewer))
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingALineShowsThatLinesShipmentsAndDetails()
        Using viewer As frmInvoiceViewer = Open(SamplePath)
            Dim lines As DataGridView = viewer.tabRechnungszeilen.Controls.OfType(Of DataGridView).Single()
            lines.CurrentCell = lines.Rows(1).Cells(0)
            Application.DoEvents()

            Assert.Equal("Zeilen (2) Sendungsdetails (1) Detailnachweis (1)", Counts(viewer))
            Assert.Equal(900003, CType(viewer.InvoiceDetails_ShipmentsBindingSource(0), DataRowView)("SendungsID"))
            Assert.Equal("CH0003", CType(viewer.InvoiceDetails_DetailNachweisBindingSource(0), DataRowView)("Barcode"))
        End Using
    End Sub

    <Fact>
    Public Sub ATableWithoutFixedTabGetsOneTabFilteredToTheOpeningInvoice()
        Using viewer As frmInvoiceViewer = Open(SamplePath)
            ' The fixed tabs come first. The extra table gets a tab named "tab" plus the table
            ' name, and its title is the bare table name without a count.
            Assert.Equal({"Zeilen (2)", "Sendungsdetails (2)", "Detailnachweis (2)", "InvoiceDetails_Zusatzleistungen"},
                         viewer.TbCInvoice.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
            viewer.TbCInvoice.SelectedTab = viewer.TbCInvoice.TabPages("tabInvoiceDetails_Zusatzleistungen")
            Application.DoEvents()
            Dim grid As DataGridView = viewer.TbCInvoice.SelectedTab.Controls.OfType(Of DataGridView).Single()
            ' Only the rows of invoice 5001 appear, even though the table holds three.
            Assert.Equal({"Nachnahme", "Samstagszustellung"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Leistung").Value)))
        End Using
    End Sub

    <Fact>
    Public Sub AllDetailsOpensAWindowWithEveryDetailRecordOfTheSelectedInvoice()
        Using viewer As frmInvoiceViewer = Open(SamplePath)
            ' Each details window is disposed at the end of its pass, so Single finds exactly one
            ' window for the next invoice.
            For Each pick In {New With {.Index = 0, .ID = "5001", .Barcodes = {"CH0001", "CH0002", "CH0003"}},
                              New With {.Index = 1, .ID = "5002", .Barcodes = {"CH0004"}}}
                viewer.IDListBox.SelectedIndex = pick.Index
                viewer.AlleRechungsdetailsToolStripMenuItem.PerformClick()
                Application.DoEvents()
                Using details As frmInvoiceDetails = Application.OpenForms.OfType(Of frmInvoiceDetails).Single()
                    Assert.Equal("Rechnungsdetails [" & pick.ID & "]", details.Text)
                    Assert.True(details.dgvDetails.ReadOnly)
                    Assert.Equal(pick.Barcodes, details.dgvDetails.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Barcode").Value)))
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AFileThatIsNotXmlShowsTheErrorAndTheProgramEnds()
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, "Rechnung 5001, kein XML")
        Try
            Using answerer As New DialogAnswerer()
                ' Passing the path as an argument skips the open dialog. The viewer disposes
                ' itself after showing the error, so Main does not call Application.Run and
                ' returns.
                modMain.Main({path})
                Assert.Equal(1, answerer.Messages.Count)
                Assert.StartsWith("Fehler beim öffnen vom xml" & vbCrLf, answerer.Messages(0))
                ' The message must carry text after its heading and line break, not just the
                ' heading.
                Assert.True(answerer.Messages(0).Length > "Fehler beim öffnen vom xml".Length + 2)
            End Using
            ' No viewer window may remain open after the failed load.
            Assert.Empty(Application.OpenForms.OfType(Of frmInvoiceViewer))
        Finally
            IO.File.Delete(path)
        End Try
    End Sub
End Class
