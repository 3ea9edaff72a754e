''' <summary>
''' Builds a report object from report content, with one overload per content interface; the
''' overload is chosen at compile time from the argument's declared type, and each call returns a
''' new report wrapping that content.
''' </summary>
public class factoryReport

    Public Shared Function getReport(ByVal content As KmsInicioFinPeriodo.IReport) As IReport
        Return New repKmsInicioFinPeriodo(content)
    End Function

    Public Shared Function getReport(ByVal content As ResumenInfraccionesPorConductor.IReport) As IReport
        Return New repResumenInfraccionesPorConductor(content)
    End Function

    Public Shared Function getReport(ByVal content As ResumenInfraccionesPorGravedad.IReport) As IReport
        Return New repResumenInfraccionesPorGravedad(content)
    End Function

    Public Shared Function getReport(ByVal content As AvisosProximasRevisionesDescargas.IReport) As IReport
        Return New repAvisosProximasDescargas(content)
    End Function

End Class
