''' <summary>
''' Reads a component's principles and evaluation progress from the database through AccesoDatos.
''' Each shared method builds a query filtered by the component id, calls conectar before
''' QueryAccess, and reads the first cell of the first table. The counts are turned into a boolean
''' or a percentage string for the home screen.
''' </summary>
Public Class Componente

    Private Property PrincipiosLista As List(Of Principio)

    Private Property id() As Integer
    Private Property nombre() As String
    Private Property descripcion() As String

    Public Shared Function selectPrincipios(ByVal idComponente) As DataSet

        Dim sql As String
        Dim data As DataSet
        Dim accesoDataos As New AccesoDatos

        ' CInt converts the untyped argument to an integer first, so a value that can't be
        ' converted raises an exception before any query runs; the result holds an id and
        ' nombreCorto row per principle.
        sql = "select id, nombreCorto from principios where idComponente = " + CInt(idComponente).ToString

        accesoDataos.conectar()
        data = accesoDataos.QueryAccess(sql)

        Return data

    End Function

    Public Shared Function tieneTodosLosPrincipiosEvaluados(ByVal idComponente) As Boolean

        Dim data As DataSet
        Dim cantidadPrincipiosEvaluados As Integer
        Dim cantidadPrincipiosTotal As Integer
        Dim sql As String
        Dim accesoDtos As New AccesoDatos

        'OBTIENE CANTIDAD DE PRINCIPIOS EVALUADOS LO COMPARA CON VALOR MAXIMO, RETORNA SI ES IGUAL O NO

        sql = "select count (idPrincipio) from PrincipioEvaluado where idComponente = " + CInt(idComponente).ToString

        accesoDtos.conectar()
        data = accesoDtos.QueryAccess(sql)
        cantidadPrincipiosEvaluados = CType(data.Tables(0).Rows(0)(0), Integer)

        sql = "select count (Id) from Principios where idComponente = " + CInt(idComponente).ToString

        accesoDtos.conectar()
        data = accesoDtos.QueryAccess(sql)
        cantidadPrincipiosTotal = CType(data.Tables(0).Rows(0)(0), Integer)

        ' Equal counts mean completion; a component with no principles and no evaluations also
        ' counts as complete, since 0 equals 0.
        If cantidadPrincipiosEvaluados = cantidadPrincipiosTotal Then

            Return True

        Else

            Return False

        End If

    End Function

    Public Shared Function porcentajeEvaluacionPrincipios(ByVal idComponente) As String

        Dim data As DataSet
        Dim cantidadPrincipiosEvaluados As Integer
        Dim cantidadPrincipiosTotal As Integer
        Dim sql As String
        Dim accesoDtos As New AccesoDatos
        Dim porcentaje As Double

        'OBTIENE CANTIDAD DE PRINCIPIOS EVALUADOS Y CALCULA EL PORCENTAJE RESPECTO DEL TOTAL

        sql = "select count (idPrincipio) from PrincipioEvaluado where idComponente = " + CInt(idComponente).ToString

        accesoDtos.conectar()
        data = accesoDtos.QueryAccess(sql)
        cantidadPrincipiosEvaluados = CType(data.Tables(0).Rows(0)(0), Integer)


        ' With no evaluations the total query is skipped and the result is 0%.
        If cantidadPrincipiosEvaluados = 0 Then
            porcentaje = 0
        Else
            sql = "select count (Id) from Principios where idComponente = " + CInt(idComponente).ToString

            accesoDtos.conectar()
            data = accesoDtos.QueryAccess(sql)
            cantidadPrincipiosTotal = CType(data.Tables(0).Rows(0)(0), Integer)

            porcentaje = cantidadPrincipiosEvaluados / cantidadPrincipiosTotal * 100

        End If
        ' Format rounds to a whole number and the string is stored back into the Double; for 3 of
        ' 7 principles, 42.857 becomes 43 and the result is "43%".
        porcentaje = Format(porcentaje, "0")


        Return porcentaje.ToString + "%"

    End Function

    Public Shared Function porcentajeComponenteEvaluado(ByVal idComponente) As String

        Dim sql As String
        Dim accesoDtos As New AccesoDatos
        Dim data As DataSet


        sql = "select count(*) as [evaluado] FROM ComponenteEvaluado WHERE idComponente = " & CInt(idComponente).ToString

        accesoDtos.conectar()
        data = accesoDtos.QueryAccess(sql)

        ' Any evaluated row for the component gives 100% and none gives 0%, so there are no
        ' in-between values.
        If CType(data.Tables(0).Rows(0)("evaluado").ToString, Double) = 0 Then
            Return "0%"
        Else
            Return "100%"
        End If


    End Function


End Class
