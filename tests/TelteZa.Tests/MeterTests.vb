Imports System.Drawing
Imports TelteZa

Public Class MeterTests
    Implements IDisposable

    ' The stand-in's port map (stubs/registry) has USB ports COM3, COM4, COM5 and the non-USB COM1.
    Private ReadOnly meters() As String = {"COM3 S5A10001 -3.14159 1550 S500 2.1", "COM4 S5A10002 120 1310 S500 2.1", "COM1 S5A10003 -7.25 1310 S500 2.1"}
    Private f As FrmMain

    ''' <summary>
    ''' Runs after every test: it closes the window only when a test opened it, and it clears
    ''' g_LogFile so that a log path set in one test cannot carry into the next.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If f IsNot Nothing AndAlso Not f.IsDisposed Then f.Close()
        g_LogFile = ""
    End Sub

    ''' <summary>
    ''' Single throws unless exactly one monitor record carries the channel tag, so every lookup
    ''' also checks that no channel is doubled.
    ''' </summary>
    Private Function Record(ByVal channel As Integer) As stPowerMonitor
        Return PmList(f).Cast(Of stPowerMonitor).Single(Function(pm) pm.nTag = channel)
    End Function

    ''' <summary>Opens the window and puts the licensed meter S5A10001 (COM3) on channel 1.</summary>
    Private Sub OpenWithMeterOnChannel1()
        f = OpenMain(meters)
        AddLicensed(f, "COM3", "S5A10001", 1)
        ' Index 0 is the blank entry and index 1 the first serial; selecting index 0 later takes
        ' the meter off the channel.
        f.CbSN1.SelectedIndex = 1
    End Sub

    <Fact>
    Public Sub FindMetersListsUnlicensedMetersOnUsbPortsOnly()
        f = OpenMain(meters)
        Dim rows = f.ViewSet.Rows.Cast(Of DataGridViewRow).ToList()
        Assert.Equal({"S5A10001", "S5A10002"}, rows.Select(Function(r) CStr(r.Cells(0).Value)))
        Assert.All(rows, Sub(r)
                             Assert.Equal("Not Licensed", r.Cells(1).Value)
                             Assert.Equal(Color.Red, r.Cells(1).Style.BackColor)
                         End Sub)
        Assert.Empty(PmList(f))
        Assert.Equal(0, f.CbSN1.Items.Count + f.CbSN2.Items.Count)
    End Sub

    <Fact>
    Public Sub ChoosingASerialPutsTheMeterOnTheChannelAndBlankFreesIt()
        OpenWithMeterOnChannel1()
        Assert.Equal({"1310", "1480", "1550"}, f.CbWL1.Items.Cast(Of String))
        ' The meter's listed wavelength, 1550, becomes the channel's preselected choice.
        Assert.Equal("1550", f.CbWL1.Text)
        Assert.True(Record(1).isUse)

        f.CbSN1.SelectedIndex = 0
        Assert.Empty(f.CbWL1.Items)
        Assert.False(Record(1).isUse)
    End Sub

    <Fact>
    Public Sub ChoosingAWavelengthSetsItOnTheMeter()
        OpenWithMeterOnChannel1()
        f.CbWL1.SelectedItem = "1310"
        ' A fresh CPM_S500 on COM3 reads the wavelength back, so the choice must have reached the
        ' meter and not just the form.
        Assert.Equal(1310, New CPM_S500("COM3").GetWavelen())
        Assert.Equal("1310", Record(1).sWaveLen)
    End Sub

    <Fact>
    Public Sub SamplingShowsEachChannelsPowerUntilStopped()
        OpenWithMeterOnChannel1()
        AddLicensed(f, "COM4", "S5A10002", 2)
        f.CbSN2.SelectedIndex = 1
        Assert.True(PumpUntil(Function() f.TxtPo1.Text <> "" And f.TxtPo2.Text <> ""))
        Assert.Equal("-3.14", f.TxtPo1.Text)
        ' COM4 is listed with power 120, and its channel is expected to show -100.00 rather than
        ' that value.
        Assert.Equal("-100.00", f.TxtPo2.Text)

        g_RunPM = False
        ' The first wait lets any sample already in progress finish; the box is then cleared and
        ' must stay blank through a second wait, so no further samples arrive.
        Pump(1200)
        f.TxtPo1.Text = ""
        Pump(1200)
        Assert.Equal("", f.TxtPo1.Text)
    End Sub

    <Fact>
    Public Sub LogDataAppendsReadingsOnlyOnceAFileIsSet()
        Dim log As String = Path.Combine(Path.GetTempPath(), "s500-test.log")
        File.Delete(log)
        OpenWithMeterOnChannel1()
        ' The save dialog is dismissed without a file, so sampling runs but g_LogFile stays empty
        ' and nothing is written.
        Answering(Sub() f.CkLog.Checked = True, f.SaveFileDialog1)
        Assert.True(PumpUntil(Function() f.TxtPo1.Text <> ""))
        Pump(1200)
        Assert.Equal("", g_LogFile)

        Answering(Sub() f.ButFile.PerformClick(), f.SaveFileDialog1, log)
        Assert.Equal(log, f.TextBox1.Text)
        ' Waits up to 5000 for the header plus at least two readings.
        Assert.True(PumpUntil(Function() File.Exists(log) AndAlso File.ReadAllLines(log).Length >= 3, 5000))
        Dim lines = File.ReadAllLines(log)
        Assert.Equal("DATE REC    TIME REC" & vbTab & "SERIAL NO" & vbTab & "P (dBm)" & vbTab & "WAVE", lines(0))
        Assert.Matches("^\d{4}-\d\d-\d\d  \d\d:\d\d:\d\d    S5A10001       -3.14   1550$", lines(1))
        ' Every line but the header belongs to the single meter in use.
        Assert.Equal(lines.Length - 1, lines.Count(Function(l) l.Contains("S5A10001")))
    End Sub

    <Fact>
    Public Sub MeterQueriesGoThroughTheLibrary()
        UseMeters(meters)
        Dim pm As New CPM_S500("COM3")
        Dim sn As String = "", model As String = "", rev As String = "", err As String = ""
        Assert.True(pm.Open())
        pm.GetSN(sn)
        pm.GetModelNum(model)
        pm.GetRevInfor(rev)
        Assert.Equal({"S5A10001", "S500", "2.1"}, {sn, model, rev})
        ' This matches the Not Licensed status the grid shows for this serial.
        Assert.False(pm.isLicensed())
        Assert.True(pm.Close())

        ' COM5 is a USB port with no meter, so opening and querying fail, the error names the port
        ' and GetPMSN returns an empty serial.
        Dim empty As New CPM_S500("COM5")
        Assert.False(empty.Open())
        Assert.False(empty.GetSN(sn))
        empty.getLastError(err)
        Assert.Equal("No S500 meter on COM5", err)
        Assert.Equal("", GetPMSN("COM5"))
    End Sub

End Class
