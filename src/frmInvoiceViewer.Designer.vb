<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvoiceViewer
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim VName1Label As System.Windows.Forms.Label
        Dim RechnungAdresseLabel As System.Windows.Forms.Label
        Dim Periode_vonLabel As System.Windows.Forms.Label
        Dim Periode_bisLabel As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvoiceViewer))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.txtInvoiceSumMWST = New System.Windows.Forms.TextBox
        Me.txtInvoiceFSC = New System.Windows.Forms.TextBox
        Me.txtInvoiceMWST = New System.Windows.Forms.TextBox
        Me.txtInvoiceSum = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Periode_bisDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.InvoiceDetails_InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtsInvoiceDetails = New galroRix.dtsInvoiceDetails
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Periode_vonDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.IDListBox = New System.Windows.Forms.ListBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.RechnungAdresseTextBox = New System.Windows.Forms.TextBox
        Me.VOrtTextBox = New System.Windows.Forms.TextBox
        Me.VPLZTextBox = New System.Windows.Forms.TextBox
        Me.VStrasseTextBox = New System.Windows.Forms.TextBox
        Me.VName2TextBox = New System.Windows.Forms.TextBox
        Me.VName1TextBox = New System.Windows.Forms.TextBox
        Me.TbCInvoice = New System.Windows.Forms.TabControl
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AlleRechungsdetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportAlsCSVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tabRechnungszeilen = New System.Windows.Forms.TabPage
        Me.tabDetailSendung = New System.Windows.Forms.TabPage
        Me.tabDetailnachweis = New System.Windows.Forms.TabPage
        Me.InvoiceDetails_ShipmentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceDetails_RechZeileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceDetails_DetailNachweisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContextMenuStripSendungsDetails = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ContextMenuStripDetailnachweise = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SendungsdetailsExportierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DetailnachweiseExportierenVSCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RechnungszeilenExportierenCSVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        VName1Label = New System.Windows.Forms.Label
        RechnungAdresseLabel = New System.Windows.Forms.Label
        Periode_vonLabel = New System.Windows.Forms.Label
        Periode_bisLabel = New System.Windows.Forms.Label
        IDLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.InvoiceDetails_InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtsInvoiceDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbCInvoice.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.InvoiceDetails_ShipmentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDetails_RechZeileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDetails_DetailNachweisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripSendungsDetails.SuspendLayout()
        Me.ContextMenuStripDetailnachweise.SuspendLayout()
        Me.SuspendLayout()
        '
        'VName1Label
        '
        VName1Label.AutoSize = True
        VName1Label.Location = New System.Drawing.Point(304, 17)
        VName1Label.Name = "VName1Label"
        VName1Label.Size = New System.Drawing.Size(91, 13)
        VName1Label.TabIndex = 10
        VName1Label.Text = "Kunde/Versender"
        '
        'RechnungAdresseLabel
        '
        RechnungAdresseLabel.AutoSize = True
        RechnungAdresseLabel.Location = New System.Drawing.Point(526, 17)
        RechnungAdresseLabel.Name = "RechnungAdresseLabel"
        RechnungAdresseLabel.Size = New System.Drawing.Size(99, 13)
        RechnungAdresseLabel.TabIndex = 22
        RechnungAdresseLabel.Text = "Rechnungsadresse"
        '
        'Periode_vonLabel
        '
        Periode_vonLabel.AutoSize = True
        Periode_vonLabel.Location = New System.Drawing.Point(121, 90)
        Periode_vonLabel.Name = "Periode_vonLabel"
        Periode_vonLabel.Size = New System.Drawing.Size(64, 13)
        Periode_vonLabel.TabIndex = 23
        Periode_vonLabel.Text = "Periode von"
        '
        'Periode_bisLabel
        '
        Periode_bisLabel.AutoSize = True
        Periode_bisLabel.Location = New System.Drawing.Point(121, 116)
        Periode_bisLabel.Name = "Periode_bisLabel"
        Periode_bisLabel.Size = New System.Drawing.Size(59, 13)
        Periode_bisLabel.TabIndex = 24
        Periode_bisLabel.Text = "Periode bis"
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(11, 17)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(73, 13)
        IDLabel.TabIndex = 25
        IDLabel.Text = "RechnungsID"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(121, 39)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(55, 13)
        Label1.TabIndex = 23
        Label1.Text = "KundenID"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(121, 68)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(75, 13)
        Label6.TabIndex = 23
        Label6.Text = "Ausgestellt am"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtInvoiceSumMWST)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtInvoiceFSC)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtInvoiceMWST)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtInvoiceSum)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Periode_bisDateTimePicker)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Periode_vonDateTimePicker)
        Me.SplitContainer1.Panel1.Controls.Add(IDLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.IDListBox)
        Me.SplitContainer1.Panel1.Controls.Add(Periode_bisLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Label6)
        Me.SplitContainer1.Panel1.Controls.Add(Periode_vonLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox1)
        Me.SplitContainer1.Panel1.Controls.Add(RechnungAdresseLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.RechnungAdresseTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VOrtTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VPLZTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VStrasseTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VName2TextBox)
        Me.SplitContainer1.Panel1.Controls.Add(VName1Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VName1TextBox)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.TbCInvoice)
        Me.SplitContainer1.Size = New System.Drawing.Size(1008, 586)
        Me.SplitContainer1.SplitterDistance = 178
        Me.SplitContainer1.TabIndex = 1
        '
        'txtInvoiceSumMWST
        '
        Me.txtInvoiceSumMWST.BackColor = System.Drawing.SystemColors.Control
        Me.txtInvoiceSumMWST.Enabled = False
        Me.txtInvoiceSumMWST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceSumMWST.Location = New System.Drawing.Point(880, 114)
        Me.txtInvoiceSumMWST.Name = "txtInvoiceSumMWST"
        Me.txtInvoiceSumMWST.Size = New System.Drawing.Size(100, 20)
        Me.txtInvoiceSumMWST.TabIndex = 30
        Me.txtInvoiceSumMWST.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtInvoiceFSC
        '
        Me.txtInvoiceFSC.BackColor = System.Drawing.SystemColors.Control
        Me.txtInvoiceFSC.Enabled = False
        Me.txtInvoiceFSC.Location = New System.Drawing.Point(880, 58)
        Me.txtInvoiceFSC.Name = "txtInvoiceFSC"
        Me.txtInvoiceFSC.Size = New System.Drawing.Size(100, 20)
        Me.txtInvoiceFSC.TabIndex = 30
        Me.txtInvoiceFSC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtInvoiceMWST
        '
        Me.txtInvoiceMWST.BackColor = System.Drawing.SystemColors.Control
        Me.txtInvoiceMWST.Enabled = False
        Me.txtInvoiceMWST.Location = New System.Drawing.Point(880, 81)
        Me.txtInvoiceMWST.Name = "txtInvoiceMWST"
        Me.txtInvoiceMWST.Size = New System.Drawing.Size(100, 20)
        Me.txtInvoiceMWST.TabIndex = 30
        Me.txtInvoiceMWST.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtInvoiceSum
        '
        Me.txtInvoiceSum.BackColor = System.Drawing.SystemColors.Control
        Me.txtInvoiceSum.Enabled = False
        Me.txtInvoiceSum.Location = New System.Drawing.Point(880, 36)
        Me.txtInvoiceSum.Name = "txtInvoiceSum"
        Me.txtInvoiceSum.Size = New System.Drawing.Size(100, 20)
        Me.txtInvoiceSum.TabIndex = 30
        Me.txtInvoiceSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(779, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 13)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Total inkl MWSt."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(779, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "MwSt."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(779, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 13)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Treibstoffzuschlag"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(779, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Total"
        '
        'Periode_bisDateTimePicker
        '
        Me.Periode_bisDateTimePicker.CalendarMonthBackground = System.Drawing.SystemColors.Control
        Me.Periode_bisDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceDetails_InvoiceBindingSource, "periode_bis", True))
        Me.Periode_bisDateTimePicker.Enabled = False
        Me.Periode_bisDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Periode_bisDateTimePicker.Location = New System.Drawing.Point(211, 113)
        Me.Periode_bisDateTimePicker.Name = "Periode_bisDateTimePicker"
        Me.Periode_bisDateTimePicker.Size = New System.Drawing.Size(90, 20)
        Me.Periode_bisDateTimePicker.TabIndex = 28
        '
        'InvoiceDetails_InvoiceBindingSource
        '
        Me.InvoiceDetails_InvoiceBindingSource.AllowNew = False
        Me.InvoiceDetails_InvoiceBindingSource.DataMember = "InvoiceDetails_Invoice"
        Me.InvoiceDetails_InvoiceBindingSource.DataSource = Me.DtsInvoiceDetails
        '
        'DtsInvoiceDetails
        '
        Me.DtsInvoiceDetails.DataSetName = "dtsInvoiceDetails"
        Me.DtsInvoiceDetails.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.SystemColors.Control
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceDetails_InvoiceBindingSource, "timeStamp", True))
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(211, 62)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(90, 20)
        Me.DateTimePicker1.TabIndex = 27
        '
        'Periode_vonDateTimePicker
        '
        Me.Periode_vonDateTimePicker.CalendarMonthBackground = System.Drawing.SystemColors.Control
        Me.Periode_vonDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceDetails_InvoiceBindingSource, "periode_von", True))
        Me.Periode_vonDateTimePicker.Enabled = False
        Me.Periode_vonDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Periode_vonDateTimePicker.Location = New System.Drawing.Point(211, 88)
        Me.Periode_vonDateTimePicker.Name = "Periode_vonDateTimePicker"
        Me.Periode_vonDateTimePicker.Size = New System.Drawing.Size(90, 20)
        Me.Periode_vonDateTimePicker.TabIndex = 27
        '
        'IDListBox
        '
        Me.IDListBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.InvoiceDetails_InvoiceBindingSource, "ID", True))
        Me.IDListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDListBox.FormattingEnabled = True
        Me.IDListBox.ItemHeight = 16
        Me.IDListBox.Location = New System.Drawing.Point(14, 36)
        Me.IDListBox.Name = "IDListBox"
        Me.IDListBox.ScrollAlwaysVisible = True
        Me.IDListBox.Size = New System.Drawing.Size(92, 100)
        Me.IDListBox.TabIndex = 26
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceDetails_InvoiceBindingSource, "vAdrNr", True))
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(211, 36)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(90, 20)
        Me.TextBox1.TabIndex = 24
        '
        'RechnungAdresseTextBox
        '
        Me.RechnungAdresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceDetails_InvoiceBindingSource, "RechnungAdresse", True))
        Me.RechnungAdresseTextBox.Enabled = False
        Me.RechnungAdresseTextBox.Location = New System.Drawing.Point(529, 36)
        Me.RechnungAdresseTextBox.Multiline = True
        Me.RechnungAdresseTextBox.Name = "RechnungAdresseTextBox"
        Me.RechnungAdresseTextBox.ReadOnly = True
        Me.RechnungAdresseTextBox.Size = New System.Drawing.Size(228, 98)
        Me.RechnungAdresseTextBox.TabIndex = 23
        '
        'VOrtTextBox
        '
        Me.VOrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceDetails_InvoiceBindingSource, "VOrt", True))
        Me.VOrtTextBox.Enabled = False
        Me.VOrtTextBox.Location = New System.Drawing.Point(366, 114)
        Me.VOrtTextBox.Name = "VOrtTextBox"
        Me.VOrtTextBox.ReadOnly = True
        Me.VOrtTextBox.Size = New System.Drawing.Size(157, 20)
        Me.VOrtTextBox.TabIndex = 21
        '
        'VPLZTextBox
        '
        Me.VPLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceDetails_InvoiceBindingSource, "VPLZ", True))
        Me.VPLZTextBox.Enabled = False
        Me.VPLZTextBox.Location = New System.Drawing.Point(307, 114)
        Me.VPLZTextBox.Name = "VPLZTextBox"
        Me.VPLZTextBox.ReadOnly = True
        Me.VPLZTextBox.Size = New System.Drawing.Size(53, 20)
        Me.VPLZTextBox.TabIndex = 19
        '
        'VStrasseTextBox
        '
        Me.VStrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceDetails_InvoiceBindingSource, "VStrasse", True))
        Me.VStrasseTextBox.Enabled = False
        Me.VStrasseTextBox.Location = New System.Drawing.Point(307, 88)
        Me.VStrasseTextBox.Name = "VStrasseTextBox"
        Me.VStrasseTextBox.ReadOnly = True
        Me.VStrasseTextBox.Size = New System.Drawing.Size(216, 20)
        Me.VStrasseTextBox.TabIndex = 15
        '
        'VName2TextBox
        '
        Me.VName2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceDetails_InvoiceBindingSource, "VName2", True))
        Me.VName2TextBox.Enabled = False
        Me.VName2TextBox.Location = New System.Drawing.Point(307, 62)
        Me.VName2TextBox.Name = "VName2TextBox"
        Me.VName2TextBox.ReadOnly = True
        Me.VName2TextBox.Size = New System.Drawing.Size(216, 20)
        Me.VName2TextBox.TabIndex = 13
        '
        'VName1TextBox
        '
        Me.VName1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceDetails_InvoiceBindingSource, "VName1", True))
        Me.VName1TextBox.Enabled = False
        Me.VName1TextBox.Location = New System.Drawing.Point(307, 36)
        Me.VName1TextBox.Name = "VName1TextBox"
        Me.VName1TextBox.ReadOnly = True
        Me.VName1TextBox.Size = New System.Drawing.Size(216, 20)
        Me.VName1TextBox.TabIndex = 11
        '
        'TbCInvoice
        '
        Me.TbCInvoice.Controls.Add(Me.tabRechnungszeilen)
        Me.TbCInvoice.Controls.Add(Me.tabDetailSendung)
        Me.TbCInvoice.Controls.Add(Me.tabDetailnachweis)
        Me.TbCInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbCInvoice.Location = New System.Drawing.Point(0, 0)
        Me.TbCInvoice.Name = "TbCInvoice"
        Me.TbCInvoice.SelectedIndex = 0
        Me.TbCInvoice.Size = New System.Drawing.Size(1008, 404)
        Me.TbCInvoice.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlleRechungsdetailsToolStripMenuItem, Me.ExportAlsCSVToolStripMenuItem, Me.RechnungszeilenExportierenCSVToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(258, 70)
        '
        'AlleRechungsdetailsToolStripMenuItem
        '
        Me.AlleRechungsdetailsToolStripMenuItem.Name = "AlleRechungsdetailsToolStripMenuItem"
        Me.AlleRechungsdetailsToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.AlleRechungsdetailsToolStripMenuItem.Text = "Alle Rechungsdetails"
        '
        'ExportAlsCSVToolStripMenuItem
        '
        Me.ExportAlsCSVToolStripMenuItem.Name = "ExportAlsCSVToolStripMenuItem"
        Me.ExportAlsCSVToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.ExportAlsCSVToolStripMenuItem.Text = "Export als CSV"
        Me.ExportAlsCSVToolStripMenuItem.Visible = False
        '
        'tabRechnungszeilen
        '
        Me.tabRechnungszeilen.AutoScroll = True
        Me.tabRechnungszeilen.ContextMenuStrip = Me.ContextMenuStrip1
        Me.tabRechnungszeilen.Location = New System.Drawing.Point(4, 22)
        Me.tabRechnungszeilen.Name = "tabRechnungszeilen"
        Me.tabRechnungszeilen.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRechnungszeilen.Size = New System.Drawing.Size(1000, 378)
        Me.tabRechnungszeilen.TabIndex = 0
        Me.tabRechnungszeilen.Text = "Rechnungszeilen"
        Me.tabRechnungszeilen.UseVisualStyleBackColor = True
        '
        'tabDetailSendung
        '
        Me.tabDetailSendung.ContextMenuStrip = Me.ContextMenuStripSendungsDetails
        Me.tabDetailSendung.Location = New System.Drawing.Point(4, 22)
        Me.tabDetailSendung.Name = "tabDetailSendung"
        Me.tabDetailSendung.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDetailSendung.Size = New System.Drawing.Size(1000, 378)
        Me.tabDetailSendung.TabIndex = 2
        Me.tabDetailSendung.Text = "Sendungsdetails"
        Me.tabDetailSendung.UseVisualStyleBackColor = True
        '
        'tabDetailnachweis
        '
        Me.tabDetailnachweis.AutoScroll = True
        Me.tabDetailnachweis.ContextMenuStrip = Me.ContextMenuStripDetailnachweise
        Me.tabDetailnachweis.Location = New System.Drawing.Point(4, 22)
        Me.tabDetailnachweis.Name = "tabDetailnachweis"
        Me.tabDetailnachweis.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDetailnachweis.Size = New System.Drawing.Size(1000, 378)
        Me.tabDetailnachweis.TabIndex = 1
        Me.tabDetailnachweis.Text = "Detailnachweise"
        Me.tabDetailnachweis.UseVisualStyleBackColor = True
        '
        'InvoiceDetails_ShipmentsBindingSource
        '
        Me.InvoiceDetails_ShipmentsBindingSource.AllowNew = False
        Me.InvoiceDetails_ShipmentsBindingSource.DataMember = "InvoiceDetails_Shipments"
        Me.InvoiceDetails_ShipmentsBindingSource.DataSource = Me.DtsInvoiceDetails
        '
        'InvoiceDetails_RechZeileBindingSource
        '
        Me.InvoiceDetails_RechZeileBindingSource.AllowNew = False
        Me.InvoiceDetails_RechZeileBindingSource.DataMember = "InvoiceDetails_RechZeile"
        Me.InvoiceDetails_RechZeileBindingSource.DataSource = Me.DtsInvoiceDetails
        '
        'InvoiceDetails_DetailNachweisBindingSource
        '
        Me.InvoiceDetails_DetailNachweisBindingSource.AllowNew = False
        Me.InvoiceDetails_DetailNachweisBindingSource.DataMember = "InvoiceDetails_DetailNachweis"
        Me.InvoiceDetails_DetailNachweisBindingSource.DataSource = Me.DtsInvoiceDetails
        '
        'ContextMenuStripSendungsDetails
        '
        Me.ContextMenuStripSendungsDetails.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SendungsdetailsExportierenToolStripMenuItem})
        Me.ContextMenuStripSendungsDetails.Name = "ContextMenuStripSendungsDetails"
        Me.ContextMenuStripSendungsDetails.Size = New System.Drawing.Size(255, 26)
        '
        'ContextMenuStripDetailnachweise
        '
        Me.ContextMenuStripDetailnachweise.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DetailnachweiseExportierenVSCToolStripMenuItem})
        Me.ContextMenuStripDetailnachweise.Name = "ContextMenuStripDetailnachweise"
        Me.ContextMenuStripDetailnachweise.Size = New System.Drawing.Size(308, 48)
        '
        'SendungsdetailsExportierenToolStripMenuItem
        '
        Me.SendungsdetailsExportierenToolStripMenuItem.Name = "SendungsdetailsExportierenToolStripMenuItem"
        Me.SendungsdetailsExportierenToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.SendungsdetailsExportierenToolStripMenuItem.Text = "Sendungsdetails exportieren (CSV)"
        '
        'DetailnachweiseExportierenVSCToolStripMenuItem
        '
        Me.DetailnachweiseExportierenVSCToolStripMenuItem.Name = "DetailnachweiseExportierenVSCToolStripMenuItem"
        Me.DetailnachweiseExportierenVSCToolStripMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.DetailnachweiseExportierenVSCToolStripMenuItem.Text = "sämtliche Detailnachweise exportieren (CSV)"
        '
        'RechnungszeilenExportierenCSVToolStripMenuItem
        '
        Me.RechnungszeilenExportierenCSVToolStripMenuItem.Name = "RechnungszeilenExportierenCSVToolStripMenuItem"
        Me.RechnungszeilenExportierenCSVToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.RechnungszeilenExportierenCSVToolStripMenuItem.Text = "Rechnungszeilen exportieren (CSV)"
        '
        'frmInvoiceViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 586)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInvoiceViewer"
        Me.Text = "Rechnung"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.InvoiceDetails_InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtsInvoiceDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbCInvoice.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.InvoiceDetails_ShipmentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDetails_RechZeileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDetails_DetailNachweisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripSendungsDetails.ResumeLayout(False)
        Me.ContextMenuStripDetailnachweise.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DtsInvoiceDetails As galroRix.dtsInvoiceDetails
    Friend WithEvents InvoiceDetails_RechZeileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceDetails_ShipmentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceDetails_InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AlleRechungsdetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TbCInvoice As System.Windows.Forms.TabControl
    Friend WithEvents tabRechnungszeilen As System.Windows.Forms.TabPage
    Friend WithEvents tabDetailnachweis As System.Windows.Forms.TabPage
    Friend WithEvents RechnungAdresseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VOrtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VPLZTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VStrasseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VName2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents VName1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDListBox As System.Windows.Forms.ListBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents tabDetailSendung As System.Windows.Forms.TabPage
    Friend WithEvents InvoiceDetails_DetailNachweisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Periode_vonDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Periode_bisDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceSum As System.Windows.Forms.TextBox
    Friend WithEvents ExportAlsCSVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtInvoiceSumMWST As System.Windows.Forms.TextBox
    Friend WithEvents txtInvoiceMWST As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceFSC As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ContextMenuStripSendungsDetails As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SendungsdetailsExportierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStripDetailnachweise As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DetailnachweiseExportierenVSCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechnungszeilenExportierenCSVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
