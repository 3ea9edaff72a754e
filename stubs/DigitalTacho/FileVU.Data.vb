' Stand-in for the maker's DigitalTacho library (not to be had): what a vehicle unit download holds besides its
' overview (activities, events and faults, detailed speed, technical data). Declared with their real types;
' the vehicle unit data work reads them from the TREP blocks.
Imports DigitalTacho.FileTGD.Dictionary

Namespace DigitalTacho.FileTGD

    Partial Public Class FileVU

        Public Function IsFileValid() As Boolean
            Return vuResumHeader IsNot Nothing
        End Function

        Public ReadOnly Property ExistAllBlocks As Boolean
            Get
                Return False
            End Get
        End Property

        Public Function getTachographIdentification() As String
            Return String.Empty
        End Function

        Public Function getTachographSensorPaired() As String
            Return String.Empty
        End Function

        Public Function getCardIWs() As List(Of CardIwComplete)
            Return New List(Of CardIwComplete)
        End Function

        Public Function getPlaces() As List(Of PlaceRecord)
            Return New List(Of PlaceRecord)
        End Function

        Public Function getDiesConduits() As List(Of PlaceRecord)
            Return New List(Of PlaceRecord)
        End Function

        Public Function getActivities() As List(Of ActivityComplete)
            Return New List(Of ActivityComplete)
        End Function

        Public Function getOverSpeeds() As List(Of vuOverSpeedingEventRecord)
            Return New List(Of vuOverSpeedingEventRecord)
        End Function

        Public Function getEvents() As List(Of vuEventRecord)
            Return New List(Of vuEventRecord)
        End Function

        Public Function getFaults() As List(Of vuFaultRecord)
            Return New List(Of vuFaultRecord)
        End Function

        Public Function getGNSS() As List(Of GNSSItemReport)
            Return New List(Of GNSSItemReport)
        End Function

        Public Function getBorderCrossing() As List(Of vuBorderCrossingRecord)
            Return New List(Of vuBorderCrossingRecord)
        End Function

        Public Function getCompanyLockData() As List(Of vuCompanyLockRecord)
            Return New List(Of vuCompanyLockRecord)
        End Function

        Public Function getCalibrations() As List(Of vuCalibrationRecord)
            Return New List(Of vuCalibrationRecord)
        End Function

        Public Function getControlActivities() As List(Of vuControlActivityRecord)
            Return New List(Of vuControlActivityRecord)
        End Function

        Public Function getDetailedSpeedData() As List(Of vuSpeedRecord)
            Return New List(Of vuSpeedRecord)
        End Function

    End Class

End Namespace
