''' <summary>
''' Stand-in for the Internet Explorer automation object: there is no COM here, so
''' CreateObject("internetexplorer.application") makes this class of the program by its ProgId. It
''' opens no browser; it prints the page it is asked to open.
''' </summary>
<Runtime.InteropServices.ProgId("internetexplorer.application")>
Public Class InternetExplorerStandIn

    Public Property Visible As Boolean

    Public Sub navigate(ByVal Url As String)
        Console.WriteLine("Internet Explorer stand-in opens " & Url)
    End Sub

End Class
