Public Class form3

    ' Lists the warning and error lines of the log on the Log Viewer's selected tab, each time the dialog opens.
    Private Sub form3_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Return
        Dim log As String = Showlog.Log1txt.Text
        If Showlog.TabControl1.SelectedTab Is Showlog.Log2 Then log = Showlog.Log2txt.Text
        log = Replace(log, vbCrLf, vbLf)
        Dim warnings As String = ""
        Dim errors As String = ""
        Dim pos As Integer = 1
        Do While pos <= Len(log)
            Dim lineEnd As Integer = InStr(pos, log, vbLf)
            If lineEnd = 0 Then lineEnd = Len(log) + 1
            Dim line As String = Mid(log, pos, lineEnd - pos)
            If InStr(line, "WARNING") > 0 Then warnings &= line & vbCrLf
            If InStr(line, "ERROR") > 0 Then errors &= line & vbCrLf
            pos = lineEnd + 1
        Loop
        Warningtxt.Text = warnings
        Errortxt.Text = errors
    End Sub
End Class
