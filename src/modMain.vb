''' <summary>
''' Start: opens the invoice XML file named on the command line, or asks for one.
''' </summary>
Module modMain
    <STAThread()> _
    Sub Main(ByVal args() As String)
        Application.EnableVisualStyles()
        Dim fPath As String

        If args.Length > 0 Then
            fPath = args(0)
        Else
            Dim OpenFileDialog1 As New OpenFileDialog
            OpenFileDialog1.Title = "Rechnung öffnen"
            OpenFileDialog1.Filter = "Rechnung xml Datei (*.xml)|*.xml"
            If Not OpenFileDialog1.ShowDialog() = DialogResult.OK Then Exit Sub
            fPath = OpenFileDialog1.FileName
        End If

        ' A file it cannot read makes the viewer show the error and close itself in its
        ' constructor; it is then not run.
        Dim fViewer As New frmInvoiceViewer(fPath, IO.Path.GetFileName(fPath))
        If Not fViewer.IsDisposed Then Application.Run(fViewer)
    End Sub
End Module
