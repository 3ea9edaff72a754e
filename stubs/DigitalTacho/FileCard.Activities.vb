' Stand-in for the maker's DigitalTacho library (not to be had): what a driver card download holds besides its
' identification (activities, vehicles, places, events, specific conditions) and the views built on it.
' Declared with their real types; the card activities work reads them from the blocks.
Imports DigitalTacho.FileTGD.Dictionary

Namespace DigitalTacho.FileTGD

    Partial Public Class FileCard

        Public ReadOnly Property SpecificConditionsPeriods As List(Of SpecificConditionPeriod)
            Get
                Return New List(Of SpecificConditionPeriod)
            End Get
        End Property

        Public Function getActivitiesComplete() As List(Of ActivityComplete)
            Return New List(Of ActivityComplete)
        End Function

        Public Function GetVehiclesUsed() As List(Of CardVehicleRecord)
            Return New List(Of CardVehicleRecord)
        End Function

        Public Function GetPlaces() As List(Of PlaceRecord)
            Return New List(Of PlaceRecord)
        End Function

        Public Function GetEvents() As List(Of EventFaultRecord)
            Return New List(Of EventFaultRecord)
        End Function

        Public Function GetEvents(ByVal _day As Date) As List(Of EventFaultRecord)
            Return GetEvents().Where(Function(e) e.BeginTime.Date = _day.Date).ToList()
        End Function

        Public Function GetGNSS() As List(Of GNSSItemReport)
            Return New List(Of GNSSItemReport)
        End Function

        Public Function GetBorderCrossings() As List(Of BorderCrossingItemReport)
            Return New List(Of BorderCrossingItemReport)
        End Function

        Public Function GetDiscs() As List(Of DigitalTacho.Dictionary.Disc)
            Return New List(Of DigitalTacho.Dictionary.Disc)
        End Function

        Public Function GetWorkingDays(ByVal _fillRestDays As Boolean) As List(Of WorkingDay)
            Return New List(Of WorkingDay)
        End Function

        Public Function GetActividadPorMeses(ByVal _fillRestDays As Boolean) As List(Of ActivityPerMonth)
            Return New List(Of ActivityPerMonth)
        End Function

        Public Function GetDrivingSessions(ByVal _day As Date, ByVal _fillRestDays As Boolean) As List(Of DrivingSessionComplet)
            Return New List(Of DrivingSessionComplet)
        End Function

        Public Function GetActivitiesInfo(ByVal _day As Date, ByVal _sessions As List(Of DrivingSessionComplet)) As List(Of ActivityRecordInfo)
            Return New List(Of ActivityRecordInfo)
        End Function

    End Class

End Namespace
