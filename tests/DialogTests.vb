' One class: xunit runs classes in parallel, and the forms want one thread.
Public Class DialogTests

    <Fact>
    Public Sub HelpWindowShowsTheRtfFileAndKeepsItWhenThePathIsMissing()
        Dim path As String = IO.Path.GetTempFileName()
        ' Minimal RTF, because FileToDisplay loads with the RTF overload and a plain-text file
        ' would throw.
        IO.File.WriteAllText(path, "{\rtf1\ansi Sending commands to the instrument\par}")
        Using window As New RichTextWindow()
            window.Show()
            window.FileToDisplay = path
            ' The cast throws if the form's first control is not a RichTextBox.
            Dim box As RichTextBox = CType(window.Controls(0), RichTextBox)
            Assert.Equal("Help on SCPI Command Tool", window.Text)
            Assert.Contains("Sending commands to the instrument", box.Text)

            ' The missing path makes the setter skip loading, so the earlier text must remain.
            window.FileToDisplay = path & ".missing"
            Assert.Contains("Sending commands to the instrument", box.Text)
        End Using
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub SendingNoticeReadsSendingScpiCommands()
        Using notice As New SendingCommands()
            notice.Show()
            ' Checks the text of the form's first control, whatever its type.
            Assert.Equal("Sending SCPI commands ...", notice.Controls(0).Text)
        End Using
    End Sub

End Class
