Imports System.Drawing
Imports TelteZa

''' <summary>
''' Each test keeps its window in f so that Dispose can close it. Closing raises FormClosing, which
''' clears g_RunPM, so one test's polling loop does not carry into the next.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    Private f As FrmMain
    Private ReadOnly licenseDir As String = Path.Combine(Path.GetDirectoryName(GetType(FrmMain).Assembly.Location), "NeoLicense")

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The Exit test leaves f already disposed, so it is not closed a second time.
        If f IsNot Nothing AndAlso Not f.IsDisposed Then f.Close()
    End Sub

    <Fact>
    Public Sub StartOpensTheWindowAfterTheSplashScreen()
        ' Deleting the folder first means the later Exists check proves that loading created it.
        If Directory.Exists(licenseDir) Then Directory.Delete(licenseDir, True)
        Dim splashTexts As New List(Of String)
        ' The splash screen is shown and closed inside FrmMain_Load, so a 1 ms timer samples the
        ' open windows while the form loads. Its ticks run because iniLoad calls DoEvents.
        Dim t As New Timer With {.Interval = 1}
        AddHandler t.Tick, Sub()
                               For Each w As Form In Application.OpenForms
                                   If TypeOf w Is SplashScreen1 AndAlso w.Visible Then splashTexts.Add(CType(w, SplashScreen1).ApplicationTitle.Text)
                               Next
                           End Sub
        t.Start()
        f = OpenMain()
        t.Dispose()

        Assert.True(f.Visible)
        Assert.Equal("TelteZa V1.0.0", f.Text)
        Assert.True(Directory.Exists(licenseDir))
        Assert.Equal({"Serial Number", "Status"}, f.ViewSet.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
        Assert.Contains("Scanning S500 Devices, Please Wait...", splashTexts)
        ' iniLoad closes the splash screen before it returns.
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(w) TypeOf w Is SplashScreen1)
    End Sub

    <Fact>
    Public Sub StopAndStartSwitchSamplingAndStartPollsAgain()
        f = OpenMain("COM3 S5A10001 -3.14159 1550 S500 2.1")
        AddLicensed(f, "COM3", "S5A10001", 1)
        ' Selecting index 1 runs CbSN_SelectedIndexChanged, which sets isUse, so RunTestStart
        ' reads this meter.
        f.CbSN1.SelectedIndex = 1

        ' Loading has already started polling, so the button reads Stop and this first click stops
        ' it.
        f.ButOpen.PerformClick()
        Assert.Equal("Start", f.ButOpen.Text)
        Assert.False(g_RunPM)
        ' The top-left pixel tells the two status icons apart: red after Stop, green after Start.
        Assert.Equal(Color.FromArgb(255, 0, 0).ToArgb(), CType(f.PictureBox2.Image, Bitmap).GetPixel(0, 0).ToArgb())
        ' Pumping past the loop's one-second sleep lets the earlier loop end before the box is
        ' cleared, so a new reading can only come from the restarted loop.
        Pump(1200)
        f.TxtPo1.Text = ""

        ' The loop Start begins runs on this thread until g_RunPM is cleared, here by a timer.
        Dim t As New Timer With {.Interval = 100}
        ' The timer ends the loop once a reading appears, or after about 50 ticks of 100 ms, so a
        ' missing reading fails the test instead of hanging it.
        Dim ticks As Integer
        AddHandler t.Tick, Sub()
                               ticks += 1
                               If f.TxtPo1.Text <> "" Or ticks > 50 Then g_RunPM = False
                           End Sub
        t.Start()
        ' Start queues RunTest, whose Invoke runs the loop on this thread during the pumping
        ' below. The loop's DoEvents calls let the timer tick.
        f.ButOpen.PerformClick()
        Assert.Equal("Stop", f.ButOpen.Text)
        Assert.True(g_RunPM)
        Assert.Equal(Color.FromArgb(0, 255, 0).ToArgb(), CType(f.PictureBox2.Image, Bitmap).GetPixel(0, 0).ToArgb())
        PumpUntil(Function() Not g_RunPM, 8000)
        t.Dispose()
        ' The -3.14159 from the meters line is shown through FormatNumber with two decimals.
        Assert.Equal("-3.14", f.TxtPo1.Text)
    End Sub

    <Fact>
    Public Sub ImportLicensesCopiesOnlyFilesWithTheHeader()
        f = OpenMain()
        ' Both files use the one-Single-per-byte form, and only the good file contains the header
        ' line.
        Dim good As String = Path.Combine(Path.GetTempPath(), "good.lic")
        WriteLicense(good, "#BravoRo S500 License Management File" & vbCrLf & "S5A10001")
        Dim bad As String = Path.Combine(Path.GetTempPath(), "bad.lic")
        WriteLicense(bad, "S5A10001")
        ' Removing earlier copies makes the Exists checks depend only on this run's imports.
        For Each name In {"good.lic", "bad.lic"}
            File.Delete(Path.Combine(licenseDir, name))
        Next

        ' Answering gives the dialog this path, then closes the message box that follows and
        ' returns it.
        Dim boxes = Answering(Sub() f.CopyLicenseToolStripMenuItem.PerformClick(), f.OpenFileDialog1, good)
        Assert.True(File.Exists(Path.Combine(licenseDir, "good.lic")))
        Assert.StartsWith("License file(good.lic) has been imported", MessageText(boxes.Single()))

        boxes = Answering(Sub() f.CopyLicenseToolStripMenuItem.PerformClick(), f.OpenFileDialog1, bad)
        Assert.False(File.Exists(Path.Combine(licenseDir, "bad.lic")))
        ' CheckLicenseList rejects the file and shows its own error box with this caption, and no
        ' copy follows.
        Assert.Equal("Import License File Error", boxes.Single().Text)
        Assert.Equal("Illegal LICENSE file to import", MessageText(boxes.Single()))
    End Sub

    ''' <summary>Writes text as CheckLicenseList reads it: each byte of its UTF-16 form as a Single.</summary>
    Private Sub WriteLicense(ByVal file As String, ByVal text As String)
        Using w As New BinaryWriter(IO.File.Create(file))
            For Each b As Byte In System.Text.Encoding.Unicode.GetBytes(text)
                w.Write(CSng(b))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheAssemblyInformation()
        f = OpenMain()
        ' The About window is the only modal window this click opens.
        Dim about As AboutBox = Answering(Sub() f.AboutToolStripMenuItem.PerformClick()).Single()
        Assert.Equal("About TelteZa", about.Text)
        Assert.Equal("TelteZa", about.LabelProductName.Text)
        Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
        Assert.Equal("Copyright © TelteZa 2026", about.LabelCopyright.Text)
        Assert.Equal("TelteZa", about.LabelCompanyName.Text)
        Assert.Equal("Finds S500 optical power meters on USB serial ports, reads and logs their power.", about.TextBoxDescription.Text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindowAndStopsPolling()
        f = OpenMain()
        ' AddControlEvent sets the flag during loading, before any click.
        Assert.True(g_RunPM)
        f.ExitToolStripMenuItem.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.False(g_RunPM)
    End Sub

End Class
