''' <summary>
''' Holds one sensor reading, identified by the monitor it belongs to and its position within that
''' monitor.
''' </summary>
Public Class sensor
    ''' <summary>
    ''' The constructor assigns through the properties rather than the backing fields, and checks
    ''' nothing, so a negative index or a Nothing name is stored as given.
    ''' </summary>
    Sub New(ByVal MonitorIndex As Integer, ByVal SensorIndex As Integer, ByVal SensorName As String, ByVal SensorValue As Single)
        Monitor = MonitorIndex
        Index = SensorIndex
        Name = SensorName
        Value = SensorValue
    End Sub

    '------------------------------------------------------------------------------
    Private sensor_monitor As Integer
    ''' <summary>
    ''' Monitor and Index together place the reading, but nothing here stops two instances from
    ''' holding the same pair.
    ''' </summary>
    Property Monitor() As Integer
        Get
            Return sensor_monitor
        End Get
        Set(ByVal Value As Integer)
            sensor_monitor = Value
        End Set
    End Property
    '------------------------------------------------------------------------------
    Private sensor_index As Integer
    Property Index() As Integer
        Get
            Return sensor_index
        End Get
        Set(ByVal Value As Integer)
            sensor_index = Value
        End Set
    End Property
    '------------------------------------------------------------------------------
    Private sensor_name As String
    Property Name() As String
        Get
            Return sensor_name
        End Get
        Set(ByVal Value As String)
            ' Any string is accepted, including Nothing or an empty string.
            sensor_name = Value
        End Set
    End Property
    '------------------------------------------------------------------------------
    Private sensor_value As Single
    Property Value() As Single
        Get
            Return sensor_value
        End Get
        Set(ByVal Value As Single)
            ' Inside this setter, Value means the parameter and not the property, so the incoming
            ' number goes to the field.
            sensor_value = Value
        End Set
    End Property
'------------------------------------------------------------------------------
End Class
