''' <summary>
''' Read-only list of every detail record of one invoice, over all its lines.
''' </summary>
Public Class frmInvoiceDetails

    ''' <summary>
    ''' The title gets the invoice ID appended in brackets. The grid shows the rows of the handed
    ''' table whose RechnungsID is that ID.
    ''' </summary>
    Public Sub New(ByVal _rechnungsID As String, ByVal _detailTable As DataTable)
        InitializeComponent()
        Me.Text &= " [" & _rechnungsID & "]"

        Dim tbView As New DataView(_detailTable)
        tbView.RowFilter = "RechnungsID = " & _rechnungsID
        Me.dgvDetails.DataSource = tbView
    End Sub
End Class
