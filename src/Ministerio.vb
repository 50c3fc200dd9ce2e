''' <summary>
''' Carries a ministry name; ObtieneMinisterios sets only nombreMinisterio, never Servicios.
''' </summary>
Public Class Ministerio

    Public Property nombreMinisterio As String
    Public Property Servicios As List(Of Servicio)

    Public Sub New()
    End Sub

End Class
