''' <summary>
''' Loads an invoice XML file into a DataSet and shows it as a master-detail viewer. Choosing an
''' invoice ID in the list filters the invoice binding source. The current invoice row then filters
''' the invoice lines, and the current line filters shipments and detail records. Every table
''' outside five known names gets its own generated tab and grid, filtered once by the invoice ID
''' selected when the form is built. The Load handler relies on the constructor having filled the
''' DataSet: it builds the three detail grids and fills the total fields. Menu items export all
''' tables or a single table to semicolon-separated UTF-8 files, and a name that already exists gets
''' a numbered suffix.
''' </summary>
Public Class frmInvoiceViewer
    ''' <summary>
    ''' Name shown in the window title and returned by fileName.
    ''' </summary>
    Private fName As String = ""
    ''' <summary>
    ''' Holds the first constructor argument, which is also the path passed to ReadXml; the save
    ''' dialogs open here, and an empty value is replaced by the My Documents folder before use.
    ''' </summary>
    Private fDir As String = ""
    Private dts As New DataSet
    ''' <summary>
    ''' Filled in parallel with myGridList by ReadDtsTabels, one DataView per generated tab.
    ''' </summary>
    Private myViews As New List(Of DataView)
    ''' <summary>
    ''' Grids created by ReadDtsTabels, kept so the Load handler can style their columns like the
    ''' fixed grids.
    ''' </summary>
    Private myGridList As New List(Of DataGridView)
    ''' <summary>
    ''' Invoice ID currently chosen in the list, as text; it is set in the constructor and on each
    ''' list change, goes into export file names and is exposed by getRechungsID.
    ''' </summary>
    Private rechungsID As String = ""

    Public Sub New(ByVal _fileDir As String, ByVal _fileName As String)
        InitializeComponent()
        Me.Text &= " [" & _fileName & "]"
        fName = _fileName
        fDir = _fileDir

        Try
            ' Any failure while reading or binding jumps to the Catch, which reports the error and
            ' closes the form.
            dts.ReadXml(_fileDir)

            ' Each binding source points at the whole DataSet with its table as DataMember, so
            ' each source keeps its own Filter and can be filtered independently.
            InvoiceDetails_InvoiceBindingSource.DataSource = dts
            InvoiceDetails_InvoiceBindingSource.DataMember = "InvoiceDetails_Invoice"

            InvoiceDetails_RechZeileBindingSource.DataSource = dts
            InvoiceDetails_RechZeileBindingSource.DataMember = "InvoiceDetails_RechZeile"

            InvoiceDetails_ShipmentsBindingSource.DataSource = dts
            InvoiceDetails_ShipmentsBindingSource.DataMember = "InvoiceDetails_Shipments"

            InvoiceDetails_DetailNachweisBindingSource.DataSource = dts
            InvoiceDetails_DetailNachweisBindingSource.DataMember = "InvoiceDetails_DetailNachweis"

            ' Binding the list raises SelectedValueChanged, so the handler is detached meanwhile;
            ' the invoice source therefore stays unfiltered until the user picks another ID, and
            ' rechungsID is taken directly from the first selected value.
            RemoveHandler IDListBox.SelectedValueChanged, AddressOf IDListBox_SelectedValueChanged
            Me.IDListBox.DataSource = dts.Tables("InvoiceDetails_Invoice")
            Me.IDListBox.ValueMember = "ID"
            Me.IDListBox.DisplayMember = "ID"
            Me.rechungsID = CStr(Me.IDListBox.SelectedValue)
            AddHandler IDListBox.SelectedValueChanged, AddressOf IDListBox_SelectedValueChanged

            ' Runs after the list is bound because the generated views build their row filter from
            ' the list's current text.
            ReadDtsTabels()
        Catch ex As Exception
            MessageBox.Show("Fehler beim öffnen vom xml" & vbCrLf & ex.Message, "galroRix Error", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Me.Close()
        Finally
            ' Runs on success and on failure, so the cursor is reset either way.
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    ''' <summary>
    ''' For every table not handled by a binding source, adds a tab named "tab" plus the table name,
    ''' holding a grid over a filtered DataView. The Try wraps the whole loop, so one failing table,
    ''' for example one without a RechnungsID column, stops tabs being made for the tables after it.
    ''' </summary>
    Private Sub ReadDtsTabels()
        Try

            For Each Table As DataTable In dts.Tables
                Select Case Table.TableName
                    ' Empty cases skip the four tables that have binding sources and the
                    ' processing table, so only the remaining tables reach Case Else.
                    Case "InvoiceDetails_Invoice"
                    Case "InvoiceDetails_RechZeile"
                    Case "InvoiceDetails_Shipments"
                    Case "InvoiceDetails_DetailNachweis"
                    Case "tb_InvoiceDetails_Processing"
                    Case Else
                        Dim myPage As New TabPage
                        Dim myGrid As New DataGridView
                        myPage.Name = "tab" & Table.TableName
                        myPage.Text = Table.TableName

                        Dim tbView As New DataView(Table)
                        ' The ID is appended unquoted, so list text "17" yields "RechnungsID =
                        ' 17"; the filter is set only here and is not updated when another ID is
                        ' selected later.
                        tbView.RowFilter = "RechnungsID = " & Me.IDListBox.Text
                        Me.myViews.Add(tbView)
                        Me.myGridList.Add(myGrid)
                        myGrid.DataSource = tbView

                        myGrid.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
                        myGrid.Dock = DockStyle.Fill
                        myGrid.AllowUserToAddRows = False
                        myGrid.AllowUserToDeleteRows = False
                        myGrid.AllowUserToOrderColumns = False
                        myGrid.AllowDrop = False

                        myGrid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells

                        ' The tab is added to the tab control first, then the grid is docked into
                        ' it.
                        Me.TbCInvoice.TabPages.Add(myPage)
                        myPage.Controls.Add(myGrid)
                End Select
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "galroRix Error", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Public ReadOnly Property fileName() As String
        Get
            Return Me.fName
        End Get
    End Property

    ''' <summary>
    ''' Filters shipments and detail records by the first column of the current invoice line, so a
    ''' line whose first value is 5 gives "RechnungsZeileID = 5" on both sources; it returns early
    ''' when the filtered line list has no current row.
    ''' </summary>
    Private Sub InvoiceDetails_RechZeileBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoiceDetails_RechZeileBindingSource.CurrentChanged
        Dim changedBindingSource As BindingSource = DirectCast(sender, BindingSource)
        If changedBindingSource Is Nothing Then Return
        Dim rv As DataRowView = DirectCast(changedBindingSource.Current, DataRowView)
        If rv Is Nothing Then Return
        InvoiceDetails_ShipmentsBindingSource.Filter = "RechnungsZeileID = " & rv.Row.ItemArray(0)
        InvoiceDetails_DetailNachweisBindingSource.Filter = "RechnungsZeileID = " & rv.Row.ItemArray(0)
    End Sub

    ''' <summary>
    ''' Filters the invoice lines by the first column of the current invoice row; an invalid filter
    ''' expression is shown in a message box instead of propagating.
    ''' </summary>
    Private Sub InvoiceDetails_InvoiceBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoiceDetails_InvoiceBindingSource.CurrentChanged
        Dim changedBindingSource As BindingSource = DirectCast(sender, BindingSource)
        If changedBindingSource Is Nothing Then Return
        Dim rv As DataRowView = DirectCast(changedBindingSource.Current, DataRowView)
        If rv Is Nothing Then Return
        Try
            InvoiceDetails_RechZeileBindingSource.Filter = "RechnungsID = " & rv.Row.ItemArray(0)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the details form as a child of the same MDI parent, passing the selected ID text and
    ''' the whole unfiltered DetailNachweis table.
    ''' </summary>
    Private Sub AlleRechungsdetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlleRechungsdetailsToolStripMenuItem.Click
        Dim fInvoiceDetails As frmInvoiceDetails

        fInvoiceDetails = New frmInvoiceDetails(IDListBox.Text, dts.Tables("InvoiceDetails_DetailNachweis"))
        fInvoiceDetails.MdiParent = Me.MdiParent
        fInvoiceDetails.Show()
    End Sub

    ''' <summary>
    ''' The new filter changes the invoice source's list, and its CurrentChanged and ListChanged
    ''' handlers pass the selection down to the lines, shipments and details.
    ''' </summary>
    Private Sub IDListBox_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IDListBox.SelectedValueChanged
        Me.InvoiceDetails_InvoiceBindingSource.Filter = "ID = " & Me.IDListBox.Text
        Me.rechungsID = Me.IDListBox.Text
    End Sub

    Private Sub InvoiceDetails_RechZeileBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles InvoiceDetails_RechZeileBindingSource.ListChanged
        ' The caption counts only the rows that pass the current filter, e.g. "Zeilen (3)" for
        ' three matching lines.
        Me.tabRechnungszeilen.Text = String.Format("Zeilen ({0})", InvoiceDetails_RechZeileBindingSource.Count)

    End Sub

    Private Sub InvoiceDetails_ShipmentsBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles InvoiceDetails_ShipmentsBindingSource.ListChanged
        Me.tabDetailSendung.Text = String.Format("Sendungsdetails ({0})", InvoiceDetails_ShipmentsBindingSource.Count)

    End Sub

    Private Sub InvoiceDetails_DetailNachweisBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles InvoiceDetails_DetailNachweisBindingSource.ListChanged
        Me.tabDetailnachweis.Text = String.Format("Detailnachweis ({0})", InvoiceDetails_DetailNachweisBindingSource.Count)
    End Sub

    ''' <summary>
    ''' Re-runs the line handler with the line source as sender, so shipments and details are
    ''' refiltered even when the invoice list changes and the current line stays the same.
    ''' </summary>
    Private Sub InvoiceDetails_InvoiceBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles InvoiceDetails_InvoiceBindingSource.ListChanged
        InvoiceDetails_RechZeileBindingSource_CurrentChanged(InvoiceDetails_RechZeileBindingSource, e)
    End Sub

    Private Sub frmInvoiceViewer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    ''' <summary>
    ''' Builds read-only, non-sortable grids for lines, shipments and details inside the designer
    ''' tabs. Each grid's columns are styled after it is bound and placed, and any column whose
    ''' value type name, lowercased, is int32, int16 or decimal is right-aligned. One shared empty
    ''' style object is assigned to every header cell.
    ''' </summary>
    Private Sub frmInvoiceViewer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim newHeaderStyle As New DataGridViewCellStyle
        Dim dgvRechZeile As New DataGridView
        dgvRechZeile.Dock = DockStyle.Fill
        dgvRechZeile.ReadOnly = True
        dgvRechZeile.DataSource = InvoiceDetails_RechZeileBindingSource
        dgvRechZeile.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        dgvRechZeile.AllowUserToAddRows = False
        dgvRechZeile.AllowUserToResizeRows = False
        dgvRechZeile.AllowUserToDeleteRows = False
        dgvRechZeile.AllowUserToOrderColumns = False
        dgvRechZeile.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        tabRechnungszeilen.Controls.Add(dgvRechZeile)
        For Each c As DataGridViewColumn In dgvRechZeile.Columns
            c.SortMode = DataGridViewColumnSortMode.NotSortable
            c.HeaderCell.Style = newHeaderStyle
            Select Case LCase$(c.ValueType.Name)
                Case "int32", "decimal", "int16"
                    c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End Select
        Next

        'Sendungsdetails

        Dim dgvShipments As New DataGridView
        dgvShipments.Dock = DockStyle.Fill
        dgvShipments.ReadOnly = True
        dgvShipments.DataSource = InvoiceDetails_ShipmentsBindingSource
        dgvShipments.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        dgvShipments.AllowUserToAddRows = False
        dgvShipments.AllowUserToResizeRows = False
        dgvShipments.AllowUserToDeleteRows = False
        dgvShipments.AllowUserToOrderColumns = False
        dgvShipments.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        tabDetailSendung.Controls.Add(dgvShipments)
        For Each c As DataGridViewColumn In dgvShipments.Columns
            c.SortMode = DataGridViewColumnSortMode.NotSortable
            c.HeaderCell.Style = newHeaderStyle
            Select Case LCase$(c.ValueType.Name)
                Case "int32", "decimal", "int16"
                    c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End Select
        Next

        'Detailnachweis

        Dim dgvDetails As New DataGridView
        dgvDetails.Dock = DockStyle.Fill
        dgvDetails.ReadOnly = True
        dgvDetails.DataSource = InvoiceDetails_DetailNachweisBindingSource
        dgvDetails.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        dgvDetails.AllowUserToAddRows = False
        dgvDetails.AllowUserToResizeRows = False
        dgvDetails.AllowUserToDeleteRows = False
        dgvDetails.AllowUserToOrderColumns = False

        dgvDetails.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        tabDetailnachweis.Controls.Add(dgvDetails)
        For Each c As DataGridViewColumn In dgvDetails.Columns
            c.SortMode = DataGridViewColumnSortMode.NotSortable
            c.HeaderCell.Style = newHeaderStyle
            Select Case LCase$(c.ValueType.Name)
                Case "int32", "decimal", "int16"
                    c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End Select
        Next

        ' Applies the same column treatment to the grids generated in ReadDtsTabels.
        For Each grd As DataGridView In myGridList
            For Each c As DataGridViewColumn In grd.Columns
                c.SortMode = DataGridViewColumnSortMode.NotSortable
                c.HeaderCell.Style = newHeaderStyle
                Select Case LCase$(c.ValueType.Name)
                    Case "int32", "decimal", "int16"
                        c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End Select
            Next
        Next

        ' Totals always come from row 0 of the invoice table, whatever ID is selected; an invoice
        ' table with no rows makes Rows(0) throw. The format uses two decimals, a leading zero, a
        ' minus sign rather than parentheses, digit grouping and the current culture's currency
        ' symbol.
        Me.txtInvoiceSum.Text = FormatCurrency(Me.dts.Tables("InvoiceDetails_Invoice").Rows(0).Item("PreisExkl"), 2, TriState.True, TriState.False, TriState.True)
        Me.txtInvoiceFSC.Text = FormatCurrency(Me.dts.Tables("InvoiceDetails_Invoice").Rows(0).Item("PreisFSC"), 2, TriState.True, TriState.False, TriState.True)
        Me.txtInvoiceMWST.Text = FormatCurrency(Me.dts.Tables("InvoiceDetails_Invoice").Rows(0).Item("PreisMWst"), 2, TriState.True, TriState.False, TriState.True)
        Me.txtInvoiceSumMWST.Text = FormatCurrency(Me.dts.Tables("InvoiceDetails_Invoice").Rows(0).Item("PreisInkl"), 2, TriState.True, TriState.False, TriState.True)
    End Sub

    ''' <summary>
    ''' Returns the form's own DataSet reference, so changes made by callers appear in the bound
    ''' grids.
    ''' </summary>
    Public ReadOnly Property getDTS() As System.Data.DataSet
        Get
            Return Me.dts
        End Get
    End Property

    Public ReadOnly Property getRechungsID() As String
        Get
            Return Me.rechungsID
        End Get
    End Property

    ''' <summary>
    ''' Writes one file per non-empty table, without a header row: each row's values are joined by
    ''' ";" with a trailing ";", and DBNull becomes an empty field. Choosing "C:\x\r.csv" with ID 17
    ''' and table T gives "C:\x\r_17_T.csv", or a numbered variant if that file exists.
    ''' </summary>
    Private Sub ExportAlsCSVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportAlsCSVToolStripMenuItem.Click
        Dim SaveFileDialog1 As New SaveFileDialog

        Dim fPath As String = ""
        Dim Zeile As New System.Text.StringBuilder
        Dim line As String = ""

        SaveFileDialog1.Title = "Rechung als CSV exportieren"
        If Me.fDir = "" Then
            Me.fDir = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        End If
        SaveFileDialog1.InitialDirectory = Me.fDir
        SaveFileDialog1.Filter = "Detailnachweis csv Datei (*.csv)|*.csv"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.RestoreDirectory = True

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            fPath = SaveFileDialog1.FileName

            Try
                Cursor.Current = Cursors.WaitCursor
                For Each dt As DataTable In dts.Tables
                    ' A failure in one table shows a message; the rows collected before it are
                    ' still written and the loop moves on to the next table.
                    Try
                        'Die Zeilen auslesen und in Zeile zwischenspeichern
                        For Each rw As DataRow In dt.Rows
                            line = ""
                            For Each cell As Object In rw.ItemArray
                                If Not TypeOf cell Is DBNull Then
                                    ' Line breaks inside a value would split the record, so CRLF
                                    ' and LF-CR pairs and a lone LF become ", ".
                                    cell = Replace(cell, vbCrLf, ", ")
                                    cell = Replace(cell, vbLf & vbCr, ", ")
                                    cell = Replace(cell, vbLf, ", ")
                                    ' Semicolons inside a value become commas so they cannot be
                                    ' taken as field separators.
                                    line &= Replace(cell, ";", ",") & ";"
                                Else
                                    line &= ";"
                                End If
                            Next
                            Zeile.AppendLine(line)

                        Next

                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "export Tabellendetails")
                    End Try
                    ' Tables without rows leave the builder empty and produce no file.
                    If Not Zeile.ToString = "" Then
                        'Die Datei auf die HD schreiben
                        Dim uniqueFileName As String = GetUniqueFileName(Replace(fPath, ".csv", "_" & rechungsID & "_" & dt.TableName & ".csv"))
                        ' FileMode.Create would overwrite, but the name was just chosen so that no
                        ' file exists under it.
                        Dim fs As New System.IO.FileStream(uniqueFileName, IO.FileMode.Create)
                        Dim sw As New System.IO.StreamWriter(fs, System.Text.Encoding.UTF8)
                        sw.Write(Zeile)
                        sw.Flush()
                        sw.Close()
                        fs.Close()
                    End If

                    ' Empties the builder so the next table's file does not also contain this
                    ' table's rows.
                    Zeile.Remove(0, Zeile.Length)
                Next
            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show("Die Rechung konnte nicht als CSV exportiert werden. " & vbCrLf & ex.Message, _
                                                              "Export Fehler")
                Exit Sub
            Finally
                Cursor.Current = Cursors.Default
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Returns the name unchanged when no file exists; otherwise tries the text before the name's
    ''' first dot plus "_001", "_002" and so on, with the extension, until a free name is found.
    ''' "a.b.csv" becomes "a_001.csv". The base always comes from the original name, so suffixes
    ''' never stack. A name without a dot makes Left get a negative length, which is caught,
    ''' reported, and gives Nothing.
    ''' </summary>
    Friend Shared Function GetUniqueFileName(ByVal FileName As String) As String
        Try
            Dim N As Integer, _
                fi As New IO.FileInfo(FileName), _
                File As New IO.FileInfo(fi.FullName)
            If fi.Exists Then
                ' N starts at 0, so the first candidate is numbered 001.
                N += 1
                Do While File.Exists
                    File = New IO.FileInfo(File.Directory.FullName & _
                                                        "\" & Strings.Left(fi.Name, InStr(fi.Name, ".") - 1) & "_" & _
                                                        Format(N, "000") & File.Extension)
                    N += 1
                Loop
            End If

            Return File.FullName
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "Verzeichnisfehler")
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Single-table variant of the full export, with the same row format and naming. The dialog
    ''' proposes the table name plus a yyyyMMddHHmmss timestamp, and after the ".csv" replacement
    ''' the ID and table name are appended again.
    ''' </summary>
    Private Sub exportTable(ByVal tb As DataTable)
        Dim SaveFileDialog1 As New SaveFileDialog

        Dim fPath As String = ""
        Dim Zeile As New System.Text.StringBuilder
        Dim line As String = ""

        SaveFileDialog1.Title = "Rechung als CSV exportieren"
        If Me.fDir = "" Then
            Me.fDir = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        End If
        SaveFileDialog1.InitialDirectory = Me.fDir
        SaveFileDialog1.Filter = "Detailnachweis csv Datei (*.csv)|*.csv"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.RestoreDirectory = True
        SaveFileDialog1.FileName = tb.TableName & "_" & Now.ToString("yyyyMMddHHmmss")

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            fPath = SaveFileDialog1.FileName

            Try
                Cursor.Current = Cursors.WaitCursor
                Try
                    'Die Zeilen auslesen und in Zeile zwischenspeichern
                    For Each rw As DataRow In tb.Rows
                        line = ""
                        For Each cell As Object In rw.ItemArray
                            If Not TypeOf cell Is DBNull Then
                                cell = Replace(cell, vbCrLf, ", ")
                                cell = Replace(cell, vbLf & vbCr, ", ")
                                cell = Replace(cell, vbLf, ", ")
                                line &= Replace(cell, ";", ",") & ";"
                            Else
                                line &= ";"
                            End If
                        Next
                        Zeile.AppendLine(line)

                    Next
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "export Tabellendetails")
                End Try
                If Not Zeile.ToString = "" Then
                    'Die Datei auf die HD schreiben
                    Dim uniqueFileName As String = GetUniqueFileName(Replace(fPath, ".csv", "_" & rechungsID & "_" & tb.TableName & ".csv"))
                    Dim fs As New System.IO.FileStream(uniqueFileName, IO.FileMode.Create)
                    Dim sw As New System.IO.StreamWriter(fs, System.Text.Encoding.UTF8)
                    sw.Write(Zeile)
                    sw.Flush()
                    sw.Close()
                    fs.Close()
                End If

                ' Leaves the builder empty after writing; it is a local created per call.
                Zeile.Remove(0, Zeile.Length)
            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show("Die Rechung konnte nicht als CSV exportiert werden. " & vbCrLf & ex.Message, _
                                                              "Export Fehler")
                Exit Sub
            Finally
                Cursor.Current = Cursors.Default
            End Try
        End If

    End Sub

    ''' <summary>
    ''' The three export menu items each pass one fixed table to exportTable.
    ''' </summary>
    Private Sub DetailnachweiseExportierenVSCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailnachweiseExportierenVSCToolStripMenuItem.Click
        exportTable(dts.Tables("InvoiceDetails_DetailNachweis"))
    End Sub

    Private Sub SendungsdetailsExportierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendungsdetailsExportierenToolStripMenuItem.Click
        exportTable(dts.Tables("InvoiceDetails_Shipments"))
    End Sub

    Private Sub RechnungszeilenExportierenCSVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechnungszeilenExportierenCSVToolStripMenuItem.Click
        exportTable(dts.Tables("InvoiceDetails_RechZeile"))
    End Sub
End Class
