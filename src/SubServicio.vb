''' <summary>
''' Holds only the name of a single sub-service.
''' </summary>
Public Class SubServicio
    Public Property nombreSubservicio As String
End Class
