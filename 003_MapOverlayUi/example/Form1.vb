' Example host for the MapOverlayUi library: one window holding both map controls, one below the other.
Public Class Form1
    Inherits Form

    Friend MapBoard1 As New Global.MapOverlayUi.MapBoard
    Friend MapPanel1 As New Global.MapOverlayUi.MapPanel

    Public Sub New()
        Text = "MapOverlayUi"
        AutoScroll = True
        ClientSize = New Size(1300, 860)
        MapPanel1.Top = MapBoard1.Bottom
        Controls.Add(MapBoard1)
        Controls.Add(MapPanel1)
    End Sub
End Class
