Partial Public Class RichTextWindow
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private _FileToDisplay As String
    Public Property FileToDisplay() As String
        Get
            Return _FileToDisplay
        End Get
        Set(ByVal Value As String)
            _FileToDisplay = Value
            ' Missing, empty or Nothing paths load nothing, so the earlier text stays shown.
            If IO.File.Exists(_FileToDisplay) Then
                ' This overload expects RTF content; a plain-text file throws.
                RichTextBox1.LoadFile(_FileToDisplay)
            End If
        End Set
    End Property
End Class
