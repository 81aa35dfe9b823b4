' Drives the main window of a power-meter monitor. On load it scans serial ports for devices,
' lists each serial number found with its license state in the ViewSet grid, and fills channel
' combo boxes only for licensed devices. The shared flag g_RunPM controls a polling loop,
' RunTestStart, which once a second reads power from every list entry marked in use, shows it in
' that channel's text box and can append it to a log file. The loop starts after loading and when
' Start is pressed. It ends when Stop is pressed or the form closes, since both clear g_RunPM.
Imports System.Threading
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    Private Sub FrmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Clearing the flag lets a running RunTestStart loop exit after its current pass.
        g_RunPM = False

    End Sub

    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = Me.Text & " V" & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString & "." & My.Application.Info.Version.Revision.ToString
        g_LicenseFilePath = My.Application.Info.DirectoryPath & "\NeoLicense"
        ' With an empty log path SaveLogFile returns without writing, so logging does nothing
        ' until the path is set.
        g_LogFile = ""
        CreateDir(g_LicenseFilePath)
        ' The grid columns must exist before iniLoad, because SetViewSNLicense writes into columns
        ' 0 and 1 of each row it adds.
        SetDataViewHead()
        iniLoad()


    End Sub

    Private Sub ButOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOpen.Click

        ' The button caption serves as the run state.
        Select Case (ButOpen.Text)
            Case "Stop"
                ButOpen.Text = "Start"
                g_RunPM = False
                PictureBox2.Image = My.Resources.Resources.icon1
            Case Else
                ButOpen.Text = "Stop"
                g_RunPM = True
                ' RunTest is queued here rather than RunTestStart, so the pool thread immediately
                ' hands the loop over to the UI thread.
                callBack = AddressOf Me.RunTest
                ThreadPool.QueueUserWorkItem(callBack)
                PictureBox2.Image = My.Resources.Resources.icon2
        End Select
    End Sub

    Private Function iniLoad() As Boolean
        Dim bRet As Boolean = True
        Dim ComPorts() As String = Nothing
        Dim nTag As Integer
        Dim PowerMonitor As New stPowerMonitor
        Dim cbxSN As ComboBox
        Dim i As Integer
        Dim SN As String
        Dim strNoSet As String = ""

        SplashScreen1.ApplicationTitle.Text = "Scanning S500 Devices, Please Wait..."
        SplashScreen1.Show()
        ' DoEvents lets the splash screen paint before the blocking port scan.
        Application.DoEvents()

        Thread.Sleep(1500)

        CommSerial(ComPorts)
        If Not IsNothing(ComPorts) Then
            For i = 0 To ComPorts.GetUpperBound(0)

                SplashScreen1.ApplicationTitle.Text = "Scanning S500 Devices, Please Wait..."
                Application.DoEvents()

                SN = GetPMSN(ComPorts(i))
                ' An empty serial number means no device answered on that port, so the port is
                ' skipped.
                If (SN <> "") Then
                    PowerMonitor.PMObj = New CPM_S500(ComPorts(i))
                    PowerMonitor.sCom = ComPorts(i)
                    PowerMonitor.sSerialNo = SN
                    PowerMonitor.PMObj.setLicenseFilePath(g_LicenseFilePath)
                    PowerMonitor.isLicense = PowerMonitor.PMObj.isLicensed()
                    PowerMonitor.isUse = False
                    If Not PowerMonitor.isLicense Then
                        strNoSet = strNoSet & SN
                    Else
                        ' nTag counts only licensed devices. The first licensed device gets tag 1
                        ' and the controls of channel 1, whatever its port order and however many
                        ' unlicensed devices come before it.
                        nTag = nTag + 1
                        PowerMonitor.nTag = nTag
                        ArrPMLst.Add(PowerMonitor)
                        cbxSN = GetChannelControl(nTag, 0)
                        If Not IsNothing(cbxSN) Then
                            ' The combo gets an empty entry at index 0 ahead of the serial number.
                            cbxSN.Items.Add("")
                            cbxSN.Items.Add(SN)
                        End If
                    End If
                    ' Every device that answered gets a grid row, licensed or not.
                    SetViewSNLicense(SN, PowerMonitor.isLicense)
                End If
            Next
        End If
        ' AddControlEvent also starts the polling loop, so monitoring begins as soon as loading
        ' ends.
        bRet = AddControlEvent()

        SplashScreen1.Close()

        Return bRet
    End Function

    Private Sub SetDataViewHead()
        Dim dataview_head() As String = {"Serial Number", "Status"}
        Dim i As Integer
        Dim col As DataGridViewTextBoxColumn
        With ViewSet
            .Refresh()
            .ColumnHeadersVisible = True
            .RowHeadersVisible = False
            .EditMode = DataGridViewEditMode.EditOnEnter
        End With
        For i = 0 To UBound(dataview_head)
            col = New DataGridViewTextBoxColumn
            With col
                .HeaderText = dataview_head(i)
                .SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
                .Width = 140
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End With
            ViewSet.Columns.Add(col)
        Next

    End Sub

    Private Sub SetViewSNLicense(ByVal sSn As String, ByVal bLic As Boolean)

        Dim row As New DataGridViewRow
        Dim col As Integer
        Dim count As Integer
        Dim SNColor As Color
        Dim strStatus As String
        row.ReadOnly = True
        ViewSet.Rows.Add(row)

        ' The row is added empty and then filled by index, since the new row is the last one, at
        ' RowCount - 1.
        count = ViewSet.RowCount
        col = 0
        ViewSet(col, count - 1).Value = sSn
        col = 1
        If bLic Then
            strStatus = "Licensed"
            SNColor = Color.Green
        Else
            strStatus = "Not Licensed"
            SNColor = Color.Red
        End If
        ViewSet(col, count - 1).Value = strStatus
        ViewSet(col, count - 1).Style.BackColor = SNColor

        ViewSet.Refresh()

    End Sub

    Private Function AddControlEvent() As Boolean
        Dim bRet As Boolean = True
        Dim cbxSN As ComboBox
        Dim cbxWL As ComboBox
        Dim i As Integer
        Try
            ' Channels 1 to 24 are probed, and any channel where GetChannelControl returns Nothing
            ' is skipped.
            For i = 1 To 24
                cbxSN = GetChannelControl(i, 0)
                If Not IsNothing(cbxSN) Then
                    AddHandler cbxSN.SelectedIndexChanged, AddressOf CbSN_SelectedIndexChanged
                End If
                cbxWL = GetChannelControl(i, 1)
                If Not IsNothing(cbxWL) Then
                    AddHandler cbxWL.SelectedIndexChanged, AddressOf CbWL_SelectedIndexChanged
                End If
            Next
            PictureBox2.Image = My.Resources.Resources.icon2
            g_RunPM = True
            callBack = AddressOf Me.RunTestStart
            ' On this path RunTestStart runs directly on the pool thread, unlike the Start button
            ' path, which goes through RunTest.
            ThreadPool.QueueUserWorkItem(callBack)
        Catch ex As Exception
            bRet = False
        End Try

        Return bRet
    End Function

    Private Delegate Sub TestStartRun()
    ''' <summary>
    ''' On a pool thread InvokeRequired is true, so Invoke blocks that thread while RunTestStart
    ''' runs on the UI thread until g_RunPM is cleared. Any exception is discarded.
    ''' </summary>
    Private Sub RunTest()
        Dim TestStart As New TestStartRun(AddressOf Me.RunTestStart)
        Try
            If Me.InvokeRequired = True Then
                Me.Invoke(TestStart, New Object() {})
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RunTestStart()

        Dim i As Integer
        Dim pow As Single
        Dim stPower As New stPowerMonitor
        Dim txtPow As TextBox

        ' g_RunPM is checked only between full passes. DoEvents around the one-second sleep keeps
        ' the window responsive while the loop runs.
        Do While (g_RunPM)

            For i = 0 To (ArrPMLst.Count - 1)
                ' Only entries whose isUse flag is set are read.
                If CType(ArrPMLst(i), stPowerMonitor).isUse Then
                    stPower = ArrPMLst(i)
                    stPower.PMObj.GetPow(pow)

                    txtPow = GetChannelControl(stPower.nTag, 2)
                    ' Power is shown to two decimals, so -3.456 becomes "-3.46". The log gets the
                    ' same rounded value converted back to Single.
                    txtPow.Text = FormatNumber(pow, 2)
                    If CkLog.CheckState = CheckState.Checked Then
                        SaveLogFile(stPower.sSerialNo, CSng(FormatNumber(pow, 2)), stPower.sWaveLen)
                    End If

                End If
            Next
            Application.DoEvents()

            'Delay 1s
            Thread.Sleep(1000)
            Application.DoEvents()
        Loop

    End Sub

    Private Function SaveLogFile(ByVal sSN As String, ByVal fPo As Single, ByVal sWaveLen As String) As Boolean
        Dim bRet As Boolean = True
        Dim str As String = ""
        Dim strTitle As String
        Dim dTime As DateTime
        Dim SW As System.IO.StreamWriter = Nothing
        strTitle = "DATE REC    TIME REC" & vbTab & "SERIAL NO" & vbTab & "P (dBm)" & vbTab & "WAVE"
        dTime = System.DateTime.Now
        Try
            ' A missing log target counts as success, not failure.
            If g_LogFile = "" Then Return bRet
            ' The header is written only when the file is created. Later calls append.
            If System.IO.File.Exists(g_LogFile) = False Then
                SW = System.IO.File.CreateText(g_LogFile)
                SW.WriteLine(strTitle)
            Else
                SW = System.IO.File.AppendText(g_LogFile)
            End If

            ' Fields are separated by runs of spaces, although the header uses tabs.
            str = dTime.ToString("yyyy-MM-dd") & "  " & dTime.ToString("HH:mm:ss") & "    " & sSN & "       " & fPo & "   " & sWaveLen
            SW.WriteLine(str)

        Catch ex As Exception
            bRet = False
        Finally
            ' The writer is closed even when writing throws. SW stays Nothing after the early
            ' return or a failed create.
            If Not SW Is Nothing Then
                SW.Close()
            End If
        End Try
        Return bRet

    End Function


End Class
