''' <summary>
''' Answers the dialogs that a job opens, as a user would: a WinForms timer ticks inside the
''' dialog's own modal loop (Mono's MessageBox and SaveFileDialog are forms listed in
''' Application.OpenForms), reads a message box and presses OK, or types the next file name
''' into a save dialog and presses Save (a save dialog it has no name for is closed).
''' </summary>
Friend Class DialogAnswerer
    Implements IDisposable

    Private WithEvents tmr As New Timer With {.Interval = 50}
    Private ReadOnly saveAs As Queue(Of String)
    Public ReadOnly Messages As New List(Of String)

    Public Sub New(ByVal ParamArray fileNames() As String)
        saveAs = New Queue(Of String)(fileNames)
        tmr.Start()
    End Sub

    Private Sub tmr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmr.Tick
        For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
            Select Case dialog.GetType().Name
                Case "MessageBoxForm"
                    Messages.Add(CStr(dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog)))
                    dialog.Close()
                Case "DialogForm"
                    If saveAs.Count = 0 Then dialog.Close() : Continue For
                    Dim fileName As String = saveAs.Dequeue()
                    Controls(dialog).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                    Controls(dialog).OfType(Of Button).First(Function(b) b.Text = "Save").PerformClick()
            End Select
        Next
    End Sub

    Private Shared Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        tmr.Dispose()
    End Sub
End Class
