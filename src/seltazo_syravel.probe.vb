Public Class probe

    ''' <summary>
    ''' The list is filled once before the timer starts, so it has rows at once rather than after
    ''' the first five-second interval.
    ''' </summary>
    Private Sub probe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.appicon
        fonksiyon_yükleme()
        zaman.Enabled = True
    End Sub

    ''' <summary>
    ''' Builds every row of the list. Each row has four columns: label, monitor class, sensor name
    ''' and reading.
    ''' </summary>
    Private Sub fonksiyon_yükleme()
        Dim voltaj As Single
        Dim type As Integer
        Dim name As String
        Dim count As Integer
        Dim count2 As Integer
        Dim x As Boolean
        Dim xx As String
        Dim irm As Integer
        Dim irm2 As Integer
        Dim irm3 As Integer
        Dim irm4 As Integer
        Dim ekle As New ListViewItem
        ' Eight fixed rows come first, read through the sensor type and arguments 0, 0. They
        ' appear before any per-monitor rows.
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
        xx = ""
        count = dd_sdk.HardwareMonitorsCount
        For irm = 0 To count - 1
            name = dd_sdk.HardwareMonitorName(irm)
            ' A heading row for each monitor, with the sensor and reading columns left empty.
            ekle = New ListViewItem : ekle.Text = name : ekle.SubItems.Add(dd_sdk.HardwareMonitorClass(irm).ToString) : ekle.SubItems.Add("") : ekle.SubItems.Add("")
            Me.liste.Items.Add(ekle)
            count2 = dd_sdk.HardwareMonitorSensorsCount(irm, CPUIDSDK.SensorClasses.Voltage)
            For irm2 = 0 To count2 - 1
                ' The same xx and voltaj variables hold the result for every sensor class. A row
                ' is added only when the call returns True, so a failed read adds nothing.
                x = dd_sdk.HardwareMonitorSensorInfo(irm, irm2, CPUIDSDK.SensorClasses.Voltage, xx, type, voltaj, 0, 0)
                If x Then
                    ekle = New ListViewItem : ekle.Text = name & " Voltage" : ekle.SubItems.Add(dd_sdk.HardwareMonitorClass(irm).ToString) : ekle.SubItems.Add(xx) : ekle.SubItems.Add(voltaj)
                    Me.liste.Items.Add(ekle)
                End If
            Next
            count2 = dd_sdk.HardwareMonitorSensorsCount(irm, CPUIDSDK.SensorClasses.Temprature)
            For irm3 = 0 To count2 - 1
                x = dd_sdk.HardwareMonitorSensorInfo(irm, irm3, CPUIDSDK.SensorClasses.Temprature, xx, type, voltaj, 0, 0)
                If x Then
                    ekle = New ListViewItem : ekle.Text = name & " Temp" : ekle.SubItems.Add(dd_sdk.HardwareMonitorClass(irm).ToString) : ekle.SubItems.Add(xx) : ekle.SubItems.Add(voltaj)
                    Me.liste.Items.Add(ekle)
                End If
            Next
            count2 = dd_sdk.HardwareMonitorSensorsCount(irm, CPUIDSDK.SensorClasses.Fan)
            For irm4 = 0 To count2 - 1
                x = dd_sdk.HardwareMonitorSensorInfo(irm, irm4, CPUIDSDK.SensorClasses.Fan, xx, type, voltaj, 0, 0)
                ' Fans are also skipped when the reading is zero or less. Stopped or absent fans
                ' therefore never get a row, unlike voltages and temperatures.
                If x And voltaj > 0 Then
                    ekle = New ListViewItem : ekle.Text = name & " Fan" : ekle.SubItems.Add(dd_sdk.HardwareMonitorClass(irm).ToString) : ekle.SubItems.Add(xx) : ekle.SubItems.Add(voltaj)
                    Me.liste.Items.Add(ekle)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Clearing first keeps the rows from being added twice. The list is rebuilt on every tick, so
    ''' any selection or scroll position is lost every five seconds.
    ''' </summary>
    Private Sub zaman_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zaman.Tick
        liste.Items.Clear()
        fonksiyon_yükleme()
    End Sub
End Class
