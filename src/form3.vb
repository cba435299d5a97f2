Public Class form3

    ' Lists the warning and error lines of the log on the Log Viewer's selected tab, each time the dialog opens.
    Private Sub form3_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Return
        Dim log As String = Showlog.Log1txt.Text
        If Showlog.TabControl1.SelectedTab Is Showlog.Log2 Then log = Showlog.Log2txt.Text
        log = Replace(log, vbCrLf, vbLf)
        Dim warnings As String = ""
        Dim errors As String = ""
        For Each line As String In Split(log, vbLf)
            If InStr(line, "WARNING") > 0 Then warnings &= line & vbCrLf
            If InStr(line, "ERROR") > 0 Then errors &= line & vbCrLf
        Next
        Warningtxt.Text = warnings
        Errortxt.Text = errors
    End Sub
End Class
