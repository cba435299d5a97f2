''' <summary>
''' Checks two behaviours of the default Showlog instance: the between text extractor, and the
''' warning and error lists form3 builds from the selected tab's log when a button opens it.
''' PressAndRead reads the dialog's boxes from an Application.Idle handler while the dialog is
''' visible, then closes it.
''' </summary>
Public Class ShowlogTests

    <Fact>
    Public Sub BetweenTakesTheTextFromStartMarkerUpToStopMarker()
        Dim viewer = WindowsApplication1.My.Forms.Showlog
        Assert.Equal("b", viewer.between("a[b]c", "[", "]"))
        ' With no start marker, the text runs from the beginning up to the stop marker.
        Assert.Equal("ab", viewer.between("ab]c", "[", "]"))
        Assert.Equal("bc", viewer.between("a[bc", "[", "]"))
        ' A stop marker before any start marker yields empty text.
        Assert.Equal("", viewer.between("]abc", "[", "]"))
    End Sub

    <Fact>
    Public Sub ShowWarningsErrorsListsTheLinesOfTheSelectedLog()
        Dim viewer = WindowsApplication1.My.Forms.Showlog
        viewer.Log1txt.Text = "start" & vbCrLf & "WARNING: one" & vbCrLf & "ERROR: bad" & vbCrLf & "WARNING: two" & vbCrLf
        ' Log2 uses bare line feeds, yet form3 still splits it and ends each listed line with
        ' CRLF.
        viewer.Log2txt.Text = "begin" & vbLf & "WARNING: three" & vbLf & "end"
        viewer.Show()
        Try
            viewer.TabControl1.SelectedTab = viewer.Log1
            Assert.Equal({"WARNING: one" & vbCrLf & "WARNING: two" & vbCrLf, "ERROR: bad" & vbCrLf}, PressAndRead(viewer.Button5))
            viewer.TabControl1.SelectedTab = viewer.Log2
            Assert.Equal({"WARNING: three" & vbCrLf, ""}, PressAndRead(viewer.Button6))
        Finally
            viewer.Close()
        End Try
    End Sub

    ' Presses the button, reads form3's Warnings and Errors boxes while it is shown, then closes it.
    Private Function PressAndRead(ByVal button As Button) As String()
        Dim dialog = WindowsApplication1.My.Forms.form3
        Dim seen As String() = Nothing
        Dim readAndClose As EventHandler =
            Sub(sender, e)
                ' Reads only once, because Idle can fire again before the handler is removed.
                If dialog.Visible AndAlso seen Is Nothing Then
                    seen = {dialog.Warningtxt.Text, dialog.Errortxt.Text}
                    dialog.Close()
                End If
            End Sub
        AddHandler Application.Idle, readAndClose
        button.PerformClick()
        RemoveHandler Application.Idle, readAndClose
        Return seen
    End Function
End Class
