Namespace CALDATOR
Public Class clsDragInfo

    Public Property InitialMouseCoords As Point
    Public Property InitialLocation As Point

    Public Sub New(ByVal MouseCoords As Point, ByVal Location As Point)
        Me.InitialMouseCoords = MouseCoords
        Me.InitialLocation = Location
    End Sub

    Public Function NewLocation(ByVal MouseCoords As Point) As Point
        ' Calculate a new form location based on the mouse movment since drag start
        Dim x As New Point(Me.InitialLocation.X + (MouseCoords.X - Me.InitialMouseCoords.X), Me.InitialLocation.Y + (MouseCoords.Y - Me.InitialMouseCoords.Y))
        Return x
    End Function

End Class
End Namespace
