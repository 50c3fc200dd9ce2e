''' <summary>
''' Holds a service name with its list of sub-services.
''' </summary>
Public Class Servicio
    Public Property nombreServicio As String
    Public Property subServicios As List(Of SubServicio)
End Class
