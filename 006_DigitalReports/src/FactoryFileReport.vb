''' <summary>
''' Builds the IFileReport handler for a file according to its equipment type. The short overload
''' calls the full one with _allowMultipleUnknownActivities set to False. In the full overload, any
''' exception raised inside its Try is returned as a handlerFileError that carries the exception
''' message; it is not thrown to the caller.
''' </summary>
Public Class FactoryFileReport

    Public Shared Function getFileReport(ByVal _fileName As String, ByVal _equipmentType As DigitalTacho.FileTGD.Dictionary.eEquipmentType, ByVal _unifyRestPeriods As Boolean, ByVal _allowMinorErrors As Boolean, ByVal _accelerationMS As Byte) As IFileReport
        Return getFileReport(_fileName, _equipmentType, _unifyRestPeriods, _allowMinorErrors, _accelerationMS, False)
    End Function

    Public Shared Function getFileReport(ByVal _fileName As String, _
                                         ByVal _equipmentType As DigitalTacho.FileTGD.Dictionary.eEquipmentType, _
                                         ByVal _unifyRestPeriods As Boolean, _
                                         ByVal _allowMinorErrors As Boolean, _
                                         ByVal _accelerationMS As Byte, _
                                         ByVal _allowMultipleUnknownActivities As Boolean) As IFileReport
        Dim objReturn As IFileReport
        Try
            Select Case _equipmentType
                Case DigitalTacho.FileTGD.Dictionary.eEquipmentType.Conductor
                    objReturn = New HandlerFicheroConductor(_fileName, _unifyRestPeriods, _allowMinorErrors, _allowMultipleUnknownActivities)
                Case DigitalTacho.FileTGD.Dictionary.eEquipmentType.Vehiculo
                    ' _accelerationMS reaches only the vehicle handler, and the three Boolean
                    ' options reach only the driver handler; each type ignores the other's
                    ' settings.
                    objReturn = New HandlerFicheroVehiculo(_fileName, _accelerationMS)
                Case Else
                    ' Throwing here sends an unsupported type through the Catch below, so it ends
                    ' up as the same error handler that a failed constructor produces.
                    Throw New Exception(My.Resources.FileReports.NombreOFormatoFicheroIncorrecto)
            End Select
        Catch ex As Exception
            objReturn = New handlerFileError(ex.Message)
        End Try
        Return objReturn
    End Function

End Class
