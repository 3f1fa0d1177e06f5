''' <summary>
''' Example of the MapGame library: one form holding a MapCanvas, a MapOverlay and a MapPanel.
''' </summary>
Public Class Form1
End Class
