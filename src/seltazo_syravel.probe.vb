''' <summary>
''' Shows a live sensor table in a list view: on load it fills the list and then starts a timer that
''' rebuilds the list from scratch on every tick. The fill routine first adds eight fixed voltage
''' rows read by sensor type. It then walks every hardware monitor reported by dd_sdk. For each
''' monitor it adds a header row with the monitor's name and class, followed by its voltage,
''' temperature and fan sensors, in that order. Each row has four columns: label, monitor class ("-"
''' for the fixed rows), sensor name and value.
''' </summary>
Public Class probe

    ''' <summary>
    ''' The first fill runs before the timer is enabled, so the list already holds rows before the
    ''' first tick.
    ''' </summary>
    Private Sub probe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.appicon
        fonksiyon_yükleme()
        zaman.Enabled = True
    End Sub

    ''' <summary>
    ''' Only appends rows and never clears the list itself, so each caller must start from an empty
    ''' list or rows are duplicated; the tick handler clears first, and at load the list is still
    ''' empty.
    ''' </summary>
    Private Sub fonksiyon_yükleme()
        Dim sensor_value As Single
        Dim raw_value As Integer
        Dim monitor_name As String
        Dim monitor_count As Integer
        Dim sensor_count As Integer
        Dim found As Boolean
        Dim sensor_name As String
        Dim monitor_index As Integer
        Dim voltage_index As Integer
        Dim temp_index As Integer
        Dim fan_index As Integer
        Dim ekle As New ListViewItem
        ' The fixed rows query HardwareMonitorSensorValue with indices 0, 0 and are added
        ' unconditionally, unlike the per-monitor rows below, which depend on the success flag.
        ekle.Text = "Voltage" : ekle.SubItems.Add("-") : ekle.SubItems.Add("VCore") : ekle.SubItems.Add(dd_sdk.HardwareMonitorSensorValue(CPUIDSDK.SensorTypes.VoltageVCore, 0, 0))
        Me.liste.Items.Add(ekle)
        '
        ekle = New ListViewItem : ekle.Text = "Voltage" : ekle.SubItems.Add("-") : ekle.SubItems.Add("3.3V") : ekle.SubItems.Add(dd_sdk.HardwareMonitorSensorValue(CPUIDSDK.SensorTypes.Voltage33V, 0, 0))
        Me.liste.Items.Add(ekle)
        '
        ekle = New ListViewItem : ekle.Text = "Voltage" : ekle.SubItems.Add("-") : ekle.SubItems.Add("+12V") : ekle.SubItems.Add(dd_sdk.HardwareMonitorSensorValue(CPUIDSDK.SensorTypes.VoltageP12V, 0, 0))
        Me.liste.Items.Add(ekle)
        '
        ekle = New ListViewItem : ekle.Text = "Voltage" : ekle.SubItems.Add("-") : ekle.SubItems.Add("+5V") : ekle.SubItems.Add(dd_sdk.HardwareMonitorSensorValue(CPUIDSDK.SensorTypes.VoltageP5V, 0, 0))
        Me.liste.Items.Add(ekle)
        '
        ekle = New ListViewItem : ekle.Text = "Voltage" : ekle.SubItems.Add("-") : ekle.SubItems.Add("-12V") : ekle.SubItems.Add(dd_sdk.HardwareMonitorSensorValue(CPUIDSDK.SensorTypes.VoltageM12V, 0, 0))
        Me.liste.Items.Add(ekle)
        '
        ekle = New ListViewItem : ekle.Text = "Voltage" : ekle.SubItems.Add("-") : ekle.SubItems.Add("-5V") : ekle.SubItems.Add(dd_sdk.HardwareMonitorSensorValue(CPUIDSDK.SensorTypes.VoltageM5V, 0, 0))
        Me.liste.Items.Add(ekle)
        '
        ekle = New ListViewItem : ekle.Text = "Voltage" : ekle.SubItems.Add("-") : ekle.SubItems.Add("+5V SB") : ekle.SubItems.Add(dd_sdk.HardwareMonitorSensorValue(CPUIDSDK.SensorTypes.Voltage5VSB, 0, 0))
        Me.liste.Items.Add(ekle)
        '
        ekle = New ListViewItem : ekle.Text = "Voltage" : ekle.SubItems.Add("-") : ekle.SubItems.Add("DRAM") : ekle.SubItems.Add(dd_sdk.HardwareMonitorSensorValue(CPUIDSDK.SensorTypes.VoltageDRAM, 0, 0))
        Me.liste.Items.Add(ekle)
        '
        '
        sensor_name = ""
        monitor_count = dd_sdk.HardwareMonitorsCount
        ' With no monitors the count is 0, so the loop runs from 0 to -1 and adds nothing after
        ' the fixed rows.
        For monitor_index = 0 To monitor_count - 1
            monitor_name = dd_sdk.HardwareMonitorName(monitor_index)
            ekle = New ListViewItem : ekle.Text = monitor_name : ekle.SubItems.Add(dd_sdk.HardwareMonitorClass(monitor_index).ToString) : ekle.SubItems.Add("") : ekle.SubItems.Add("")
            Me.liste.Items.Add(ekle)
            ' Sensor counts are asked for per monitor and per class, and the index loops run from
            ' 0 to count - 1; a count of 0 skips that class.
            sensor_count = dd_sdk.HardwareMonitorSensorsCount(monitor_index, CPUIDSDK.SensorClasses.Voltage)
            For voltage_index = 0 To sensor_count - 1
                ' The same sensor_name and sensor_value variables hold the result for every sensor
                ' class. A row is added only when the call returns True, so a failed read adds nothing.
                found = dd_sdk.HardwareMonitorSensorInfo(monitor_index, voltage_index, CPUIDSDK.SensorClasses.Voltage, sensor_name, raw_value, sensor_value, 0, 0)
                If found Then
                    ekle = New ListViewItem : ekle.Text = monitor_name & " Voltage" : ekle.SubItems.Add(dd_sdk.HardwareMonitorClass(monitor_index).ToString) : ekle.SubItems.Add(sensor_name) : ekle.SubItems.Add(sensor_value)
                    Me.liste.Items.Add(ekle)
                End If
            Next
            sensor_count = dd_sdk.HardwareMonitorSensorsCount(monitor_index, CPUIDSDK.SensorClasses.Temperature)
            For temp_index = 0 To sensor_count - 1
                found = dd_sdk.HardwareMonitorSensorInfo(monitor_index, temp_index, CPUIDSDK.SensorClasses.Temperature, sensor_name, raw_value, sensor_value, 0, 0)
                If found Then
                    ekle = New ListViewItem : ekle.Text = monitor_name & " Temp" : ekle.SubItems.Add(dd_sdk.HardwareMonitorClass(monitor_index).ToString) : ekle.SubItems.Add(sensor_name) : ekle.SubItems.Add(sensor_value)
                    Me.liste.Items.Add(ekle)
                End If
            Next
            sensor_count = dd_sdk.HardwareMonitorSensorsCount(monitor_index, CPUIDSDK.SensorClasses.Fan)
            For fan_index = 0 To sensor_count - 1
                found = dd_sdk.HardwareMonitorSensorInfo(monitor_index, fan_index, CPUIDSDK.SensorClasses.Fan, sensor_name, raw_value, sensor_value, 0, 0)
                ' Fans are listed only when the read succeeded and the value is above zero, so
                ' fans reading 0 are hidden. And evaluates both sides, but when found is False the
                ' row is skipped whatever sensor_value holds.
                If found And sensor_value > 0 Then
                    ekle = New ListViewItem : ekle.Text = monitor_name & " Fan" : ekle.SubItems.Add(dd_sdk.HardwareMonitorClass(monitor_index).ToString) : ekle.SubItems.Add(sensor_name) : ekle.SubItems.Add(sensor_value)
                    Me.liste.Items.Add(ekle)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Clear must run before the refill; otherwise each tick would append another full copy of
    ''' every row.
    ''' </summary>
    Private Sub zaman_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zaman.Tick
        liste.Items.Clear()
        fonksiyon_yükleme()
    End Sub
End Class
