' Stand-in for the map control of the GMap.NET package, which the package registry here does not serve.
' It keeps the one member the program sets (CanDragMap) and draws no map.
Namespace GMap.NET.WindowsForms
    Public Class GMapControl
        Inherits System.Windows.Forms.UserControl

        Public Property CanDragMap As Boolean
    End Class
End Namespace
