' Stand-in for the web browser control's rendering engine, which Mono cannot load here. It is
' compiled only on machines other than Windows, in place of System.Windows.Forms.WebBrowser.
' It renders and loads nothing: Navigate takes the address, shows it as its text and raises
' Navigated, so the program's own code around the browser runs.
Public Class WebBrowser
    Inherits Label

    Public Event Navigated As WebBrowserNavigatedEventHandler

    Private currentUrl As Uri

    Public ReadOnly Property Url As Uri
        Get
            Return currentUrl
        End Get
    End Property

    ''' <summary>The loaded page; only its address is kept.</summary>
    Public ReadOnly Property Document As WebBrowserDocument
        Get
            If currentUrl Is Nothing Then Return Nothing
            Return New WebBrowserDocument(currentUrl)
        End Get
    End Property

    ''' <summary>
    ''' A valid absolute address is taken as given, a bare host name gets http:// before it,
    ''' anything else becomes about:blank.
    ''' </summary>
    Public Sub Navigate(urlString As String)
        Dim address As Uri = Nothing
        If Not Uri.TryCreate(urlString, UriKind.Absolute, address) AndAlso
           Not Uri.TryCreate("http://" & urlString, UriKind.Absolute, address) Then
            address = New Uri("about:blank")
        End If
        currentUrl = address
        Me.Text = address.AbsoluteUri
        RaiseEvent Navigated(Me, New WebBrowserNavigatedEventArgs(address))
    End Sub

    Public Sub [Stop]()
    End Sub
End Class

Public Class WebBrowserDocument
    Public ReadOnly Property Url As Uri

    Public Sub New(url As Uri)
        Me.Url = url
    End Sub
End Class
