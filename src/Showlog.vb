''' <summary>
''' Holds a helper that cuts out the text between two markers and two button handlers that each open
''' form3 as a modal dialog.
''' </summary>
Public Class Showlog

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Returns the text after the first strStart up to the next strStop, starting at position 1
    ''' when strStart is absent; for example, between("a[b]c", "[", "]") finds "[" at 2, starts at
    ''' 3, finds "]" at 4 and returns "b".
    ''' </summary>
    Function between(ByVal StrToProcess, ByVal strStart, ByVal strStop)
        Dim StartPosition As Integer
        StartPosition = InStr(StrToProcess, strStart)
        If StartPosition > 0 Then
            StartPosition = StartPosition + Len(strStart)
        Else : StartPosition = 1
        End If
        Dim intStopPosition As Integer
        intStopPosition = InStr(StartPosition, StrToProcess, strStop)
        ' A stop marker not found takes the rest of the string.
        If intStopPosition < 1 Then intStopPosition = Len(StrToProcess) + 1
        Return Mid(StrToProcess, StartPosition, intStopPosition - StartPosition)

    End Function
    Dim WPos
    Dim WStartpos = 1
    Dim WSNT = 0
    Dim EPos
    Dim EStartpos = 1
    Dim ESNT = 0


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' ShowDialog blocks this handler until form3 closes.
        form3.ShowDialog()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        form3.ShowDialog()
    End Sub
End Class
