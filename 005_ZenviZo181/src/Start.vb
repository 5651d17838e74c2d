''' <summary>
''' Start page, shown at launch; holds only the designer's title and divider.
''' </summary>
Public Class Start

    ' A UserControl's Load runs once, when the page is first shown: the welcome credit is paid at launch.
    Private Sub Start_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        wilkommen100()
    End Sub
End Class
