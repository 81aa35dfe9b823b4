Imports System.Reflection

''' <summary>
''' Works the program as a user would: opens its main window against a meters file read by the
''' S500API_NEO stand-in, pumps the window's messages, and answers the modal windows it opens.
''' </summary>
Module Kit

    ''' <summary>Points the stand-in at a new meters file of these lines.</summary>
    Sub UseMeters(ByVal meters() As String)
        Dim file As String = Path.GetTempFileName()
        IO.File.WriteAllLines(file, meters)
        Environment.SetEnvironmentVariable("S500_METERS", file)
    End Sub

    Function OpenMain(ParamArray meters() As String) As TelteZa.FrmMain
        UseMeters(meters)
        Dim f As New TelteZa.FrmMain()
        f.Show()
        Return f
    End Function

    Function PmList(ByVal f As TelteZa.FrmMain) As ArrayList
        Return GetType(TelteZa.FrmMain).GetField("ArrPMLst", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    ''' <summary>Puts a meter into the list and the channel's combo as iniLoad does for a licensed one.</summary>
    Sub AddLicensed(ByVal f As TelteZa.FrmMain, ByVal port As String, ByVal serial As String, ByVal channel As Integer)
        Dim pm As New TelteZa.stPowerMonitor
        pm.PMObj = New TelteZa.CPM_S500(port)
        pm.sCom = port
        pm.sSerialNo = serial
        pm.PMObj.setLicenseFilePath(TelteZa.g_LicenseFilePath)
        pm.isLicense = True
        pm.nTag = channel
        PmList(f).Add(pm)
        Dim cb As ComboBox = f.Controls.Find("CbSN" & channel, True)(0)
        cb.Items.Add("")
        cb.Items.Add(serial)
    End Sub

    Function PumpUntil(ByVal done As Func(Of Boolean), Optional ByVal ms As Integer = 4000) As Boolean
        Dim sw = Diagnostics.Stopwatch.StartNew()
        Do Until done()
            If sw.ElapsedMilliseconds > ms Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    Sub Pump(ByVal ms As Integer)
        PumpUntil(Function() False, ms)
    End Sub

    ''' <summary>
    ''' Runs act while a timer closes each modal window it opens: a file dialog gets fileName
    ''' (Nothing cancels it). Returns the other windows closed, in order.
    ''' </summary>
    Function Answering(ByVal act As Action, Optional ByVal dialog As FileDialog = Nothing, Optional ByVal fileName As String = Nothing) As List(Of Form)
        Dim closed As New List(Of Form)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim top As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                               If TypeOf top Is TelteZa.FrmMain Then Return
                               If top.GetType().Name = "DialogForm" Then
                                   If fileName IsNot Nothing Then dialog.FileName = fileName
                               Else
                                   closed.Add(top)
                               End If
                               top.Close()
                           End Sub
        t.Start()
        Try
            act()
        Finally
            t.Dispose()
        End Try
        Return closed
    End Function

    ''' <summary>The text of a message box closed by Answering (Mono's MessageBoxForm keeps it in msgbox_text).</summary>
    Function MessageText(ByVal box As Form) As String
        Return box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
    End Function

End Module
