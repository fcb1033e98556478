Imports System.Globalization
Imports System.IO
Imports System.Xml.Linq
Imports BlackBox

''' <summary>
''' The performance tab. Its results file lives beside the program (here the tests' folder), so
''' every test removes the one it made. An empty bar is 0 wide, or 1 under Mono, which keeps a
''' control at least 1 pixel wide.
''' </summary>
Public Class PerformanceTests

    ''' <summary>
    ''' All tests in this class read and write this one file beside the program, so they must not
    ''' run in parallel with each other.
    ''' </summary>
    Private Shared ReadOnly Results As String = dd_apppath & "winsat.xml"

    ''' <summary>
    ''' Column 2 of a row holds the measured value with its unit, e.g. "12345.6 MB/s", or "" before
    ''' any results.
    ''' </summary>
    Private Shared Function Cell(ByVal Form As gövde, ByVal Row As Integer) As String
        Return Form.winsat_test.Items(Row).SubItems(2).Text
    End Function

    Private Shared Function Score(ByVal Label As Label) As Double
        ' Parsed with the invariant culture so "7.0" reads as 7 whatever the thread culture is.
        Return Double.Parse(Label.Text, CultureInfo.InvariantCulture)
    End Function

    <Fact>
    Public Sub RunStopsAndFills()
        ' Removing the results first makes the tab open empty.
        File.Delete(Results)
        Dim Form As gövde = Open()
        Try
            Form.Tabs.SelectedTab = Form.tab_winsat
            ' 30 rows is the size of the Windows 7 row set used in RowsReadTheirMetrics.
            Assert.Equal(30, Form.winsat_test.Items.Count)
            Assert.Equal("", Cell(Form, 0))
            Assert.InRange(Form.winsat_pc_c.Width, 0, 1)
            Assert.Equal("-", Form.winsat_pc.Text)

            ' A click while it runs stops the tool before it writes its results.
            Form.winsat_run.PerformClick()
            ' While the worker runs, the button reads "Stop" and the status line begins ">
            ' Running"; the second click must land in that state to cancel.
            Pump(Function() Form.winsat_run.Text = "Stop" AndAlso Form.winsat_spot.Text.StartsWith("> Running"))
            Form.winsat_run.PerformClick()
            ' The worker must have ended and the button must be back to "Run" before the empty
            ' state is checked.
            Pump(Function() Not Form.bw_winsat.IsBusy AndAlso Form.winsat_run.Text = "Run")
            ' No results file means the tool was stopped before writing, so the rows stay empty
            ' and the status line shows the tool's description again.
            Assert.False(File.Exists(Results))
            Assert.Equal("", Cell(Form, 0))
            Assert.StartsWith("The Windows System Assessment Tool", Form.winsat_spot.Text)

            ' Blinked is collected across polls because the label blinks while the tool runs and
            ' may be hidden at any single poll; it must have shown at least once and be hidden at
            ' the end.
            Dim Blinked As Boolean = False
            Form.winsat_run.PerformClick()
            Pump(Function()
                     Blinked = Blinked OrElse Form.winsat_run_l.Visible
                     Return Not Form.bw_winsat.IsBusy AndAlso Form.winsat_run.Text = "Run"
                 End Function, 60)
            Assert.True(Blinked)
            Assert.False(Form.winsat_run_l.Visible)
            For Row As Integer = 0 To 29
                ' Each cell must be a number, one space and a unit word.
                Assert.Matches("^[0-9.]+ \S+$", Cell(Form, Row))
            Next
            Assert.EndsWith(" MB/s", Cell(Form, 5))
            Assert.EndsWith(" Frame", Cell(Form, 20))
            Dim Scores As Label() = {Form.winsat_cpu, Form.winsat_ram, Form.winsat_vga, Form.winsat_3d, Form.winsat_video, Form.winsat_hdd}
            ' The overall score must equal the average of the six scores within 0.051, which
            ' allows for rounding to one decimal.
            Assert.InRange(Score(Form.winsat_pc), Scores.Average(AddressOf Score) - 0.051, Scores.Average(AddressOf Score) + 0.051)
            ' The best score gets the full bar width of 170 px.
            Assert.Equal(170, {Form.winsat_cpu_c, Form.winsat_ram_c, Form.winsat_vga_c, Form.winsat_3d_c, Form.winsat_video_c, Form.winsat_hdd_c}.Max(Function(Bar) Bar.Width))
            ' ram_performans shows the row 5 bandwidth rounded to whole MB/s.
            Assert.Equal(Math.Round(Double.Parse(Cell(Form, 5).Split(" "c)(0), CultureInfo.InvariantCulture)) & " MB/s", Form.ram_performans.Text)
            Assert.True(Form.ram_performans.Enabled)
        Finally
            Close(Form)
            File.Delete(Results)
        End Try
    End Sub

    ''' <summary>
    ''' Bars are scaled to the best score; a missing or unreadable score shows "-" and no bar; the
    ''' average counts it as 0.
    ''' </summary>
    <Fact>
    Public Sub BarsFollowTheBestScore()
        ' Hand-made results: CPU 7.0 is the best score; GraphicsScore is missing and DiskScore is
        ' empty; there are no CPU metrics, so row 0 stays empty.
        Dim Doc = <WinSAT>
                      <Metrics><MemoryMetrics><Bandwidth units="MB/s">12345.6</Bandwidth></MemoryMetrics></Metrics>
                      <WinSPR><CpuScore>7.0</CpuScore><MemoryScore>3.5</MemoryScore><GamingScore>5.6</GamingScore><VideoEncodeScore>1.4</VideoEncodeScore><DiskScore/></WinSPR>
                  </WinSAT>
        Doc.Save(Results)
        Dim Form As gövde = Open()
        Try
            Assert.Equal("7.0", Form.winsat_cpu.Text)
            ' A bar is 170 × score / best: 7.0 gives 170, 3.5 gives 85, 5.6 gives 136 and 1.4
            ' gives 34.
            Assert.Equal(170, Form.winsat_cpu_c.Width)
            Assert.Equal(85, Form.winsat_ram_c.Width)
            Assert.Equal(136, Form.winsat_3d_c.Width)
            Assert.Equal(34, Form.winsat_video_c.Width)
            Assert.Equal("-", Form.winsat_vga.Text)
            Assert.InRange(Form.winsat_vga_c.Width, 0, 1)
            Assert.Equal("-", Form.winsat_hdd.Text)
            Assert.InRange(Form.winsat_hdd_c.Width, 0, 1)
            ' The missing scores count as 0: (7.0 + 3.5 + 0 + 5.6 + 1.4 + 0) / 6 = 17.5 / 6 ≈
            ' 2.92, shown as "2.9".
            Assert.Equal("2.9", Form.winsat_pc.Text)
            ' This matches the unrounded average: 170 × 2.917 / 7 ≈ 70.8, rounded to 71.
            Assert.Equal(71, Form.winsat_pc_c.Width)
            Assert.Equal("", Cell(Form, 0))
            Assert.Equal("12345.6 MB/s", Cell(Form, 5))
            ' 12345.6 rounds to 12346 for the memory label.
            Assert.Equal("12346 MB/s", Form.ram_performans.Text)
        Finally
            Close(Form)
            File.Delete(Results)
        End Try
    End Sub

    ''' <summary>
    ''' Each row shows its own metric, in both row sets: Windows 7 and the shorter one of older
    ''' versions. Values are the row numbers; the shorter set's own metrics add 100.
    ''' </summary>
    <Fact>
    Public Sub RowsReadTheirMetrics()
        ' Each value is the row number where it should appear. Windows 7 rows skip the 100+
        ' elements (the plain Compression2Metric, the unversioned fps elements and the
        ' AvgThroughput without a kind). The older set reads row 1 from Compression2Metric (101)
        ' and rows 9 to 12 from those elements (109 to 112).
        Dim Doc = <WinSAT><Metrics>
                      <CPUMetrics><Compression2Metric units="u">101</Compression2Metric><CompressionMetric units="u">0</CompressionMetric><CPUCompression2Metric units="u">1</CPUCompression2Metric>
                          <EncryptionMetric units="u">2</EncryptionMetric><Encryption2Metric units="u">3</Encryption2Metric><DshowEncodeTime units="u">4</DshowEncodeTime></CPUMetrics>
                      <MemoryMetrics><Bandwidth units="u">5</Bandwidth></MemoryMetrics>
                      <GraphicsMetrics><DWMFps units="u">6</DWMFps><VideoMemBandwidth units="u">7</VideoMemBandwidth><MFVideoDecodeDur units="u">8</MFVideoDecodeDur></GraphicsMetrics>
                      <GamingMetrics><AlphaFps units="u">109</AlphaFps><TexFps units="u">110</TexFps><ALUFps units="u">111</ALUFps>
                          <BatchFps DXVersion="9" units="u">9</BatchFps><AlphaFps DXVersion="9" units="u">10</AlphaFps><TexFps DXVersion="9" units="u">11</TexFps><ALUFps DXVersion="9" units="u">12</ALUFps>
                          <BatchFps DXVersion="10" units="u">13</BatchFps><AlphaFps DXVersion="10" units="u">14</AlphaFps><TexFps DXVersion="10" units="u">15</TexFps><ALUFps DXVersion="10" units="u">16</ALUFps>
                          <GeomF4 DXVersion="10" units="u">17</GeomF4><GeomV8 DXVersion="10" units="u">18</GeomV8><CBuffer DXVersion="10" units="u">19</CBuffer></GamingMetrics>
                      <VideoDecodeMetrics><DecodeFrameCount Width="1920" Height="1080" ExpectedFrameCount="300" units="u">20</DecodeFrameCount><DecodeFrameCount Width="1920" Height="1080" ExpectedFrameCount="150" units="u">21</DecodeFrameCount>
                          <DecodeFrameCount Width="720" Height="480" ExpectedFrameCount="300" units="u">22</DecodeFrameCount><DecodeFrameCount Width="720" Height="480" ExpectedFrameCount="150" units="u">23</DecodeFrameCount></VideoDecodeMetrics>
                      <DiskMetrics><AvgThroughput units="u">112</AvgThroughput><AvgThroughput kind="Sequential Read" units="u">24</AvgThroughput><AvgThroughput kind="Random Read" units="u">25</AvgThroughput>
                          <Responsiveness Kind="AverageIORate" units="u">26</Responsiveness><Responsiveness Kind="GroupedIOs" units="u">27</Responsiveness><Responsiveness Kind="LongIOs" units="u">28</Responsiveness><Responsiveness Kind="Overall" units="u">29</Responsiveness></DiskMetrics>
                  </Metrics></WinSAT>
        Doc.Save(Results)
        ' dd_windows is shared program state, so it is saved here and restored in Finally.
        Dim Windows As WindowsType = dd_windows
        Dim Form As gövde = Open()
        Try
            ' The language menu builds the rows again for the Windows version in dd_windows.
            dd_windows = WindowsType.Win7
            ' Clicking the item that is already checked still rebuilds the rows.
            Form.menü_en.PerformClick()
            Assert.Equal(30, Form.winsat_test.Items.Count)
            For Row As Integer = 0 To 29
                ' Rows 20 to 23 are decode frame counts shown with " Frame"; every other row takes
                ' its unit from the units attribute, here "u".
                Assert.Equal(Row & If(Row >= 20 AndAlso Row <= 23, " Frame", " u"), Cell(Form, Row))
            Next
            ' Row 13 is the first DirectX 10 row; row 23's name is Width x Height with
            ' ExpectedFrameCount in brackets.
            Assert.Equal("DirectX 10", Form.winsat_test.Items(13).Text)
            Assert.Equal("720x480 (150)", Form.winsat_test.Items(23).SubItems(1).Text)

            dd_windows = WindowsType.Vista
            Form.menü_en.PerformClick()
            Assert.Equal(13, Form.winsat_test.Items.Count)
            For Row As Integer = 0 To 12
                ' Rows 0 and 2 to 8 use the same metrics as Windows 7; row 1 and rows 9 to 12 read
                ' the 100+ values, e.g. row 9 gets 109 from the unversioned AlphaFps.
                Assert.Equal(If(Row = 1 OrElse Row >= 9, Row + 100, Row) & " u", Cell(Form, Row))
            Next
            Assert.Equal("Alpha blending", Form.winsat_test.Items(9).SubItems(1).Text)
            Assert.Equal("Throughput", Form.winsat_test.Items(12).SubItems(1).Text)
        Finally
            dd_windows = Windows
            Close(Form)
            File.Delete(Results)
        End Try
    End Sub

End Class
