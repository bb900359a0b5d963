' Opens the sending notice and the help window on the RTF file given as the first argument.
Module Example

    Sub Main(ByVal args() As String)
        Dim notice As New SendingCommands()
        notice.Show()
        Dim help As New RichTextWindow()
        If args.Length > 0 Then help.FileToDisplay = args(0)
        Application.Run(help)
    End Sub

End Module
