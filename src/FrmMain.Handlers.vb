' Handles the main form's events: the per-slot serial-number and wavelength combos, log-file
' selection, license import and the menu commands. Slots 1 to 24 are linked by the Tag of each
' combo, which GetChannelControl maps to that slot's controls and SearchPmLst maps to an
' stPowerMonitor entry in ArrPMLst by its nTag. A serial-number choice fills the slot's wavelength
' list and shows the device's current wavelength; a later wavelength choice writes the new value
' back to the device. Log and license paths flow through file dialogs into the shared g_LogFile
' and g_LicenseFilePath.
Imports System.IO
Imports Microsoft.Win32

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    Private Sub CbSN_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The Tag of each serial-number combo carries its slot number, 1 to 24. Val turns a
        ' non-numeric Tag into 0, for which GetChannelControl returns Nothing.
        Dim iIndex As Integer = Val(sender.tag)
        ' These are the wavelengths offered in every slot. They must stay integer strings because
        ' CbWL_SelectedIndexChanged passes the chosen text through CInt.
        Dim sWL() As String = {"1310", "1480", "1550"}
        '1:wavelen,2:SerialNo,3:Com
        Dim sText = CType(sender, ComboBox).Text
        ' Type 1 picks the wavelength combo of the same slot, so the serial and wavelength
        ' controls of one row share one Tag value.
        Dim cbxWL As ComboBox = GetChannelControl(iIndex, 1)
        Dim tmp As stPowerMonitor
        Dim nRet As Integer
        Dim nIndex As Integer

        ' SearchPmLst gives the list index of the first entry whose nTag equals the slot, or -1;
        ' with -1, tmp keeps its default value and is never used, since both branches return
        ' first.
        nRet = SearchPmLst(iIndex)
        If nRet >= 0 Then tmp = ArrPMLst.Item(nRet)


        ' An empty serial number frees the slot. Its wavelength list is cleared and the entry, if
        ' there is one, is marked unused, but it stays in ArrPMLst.
        If sText = "" Then
            cbxWL.Items.Clear()
            If nRet < 0 Then Return
            tmp.isUse = False
            ' stPowerMonitor is a structure, so tmp is a copy; the change reaches ArrPMLst only by
            ' removing the old entry and adding the copy, which moves that entry to the end of the
            ' list. SearchPmLst matches by nTag, so the new position does not affect later
            ' lookups.
            ArrPMLst.RemoveAt(nRet)
            ArrPMLst.Add(tmp)
        Else
            ' A slot with no entry in ArrPMLst gets no wavelength items, so its wavelength combo
            ' stays empty.
            If nRet < 0 Then Return

            ' Items are added only to an empty list, so choosing serial numbers repeatedly does
            ' not duplicate the three wavelengths.
            If cbxWL.Items.Count = 0 Then
                For nIndex = 0 To UBound(sWL)
                    cbxWL.Items.Add(sWL(nIndex))
                Next
            End If

            '设置波长值
            cbxWL.Text = tmp.PMObj.GetWavelen()
            '更新结构
            tmp.isUse = True
            ' The stored wavelength is read back from the combo after it has taken the device's
            ' value, so the entry matches what the device reports.
            tmp.sWaveLen = cbxWL.Text
            ' The same copy-and-replace as in the empty branch writes the updated structure back.
            ArrPMLst.RemoveAt(nRet)
            ArrPMLst.Add(tmp)

        End If

    End Sub


    ''' <summary>
    ''' This is shared by the wavelength combos, and the slot comes from the Tag as in
    ''' CbSN_SelectedIndexChanged. The device is written only when the chosen text differs from the
    ''' wavelength it reports.
    ''' </summary>
    Private Sub CbWL_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim iIndex As Integer = Val(sender.tag)

        Dim sText = CType(sender, ComboBox).Text
        Dim sCurWl As String
        Dim nRet As Integer
        Dim tmp As stPowerMonitor

        nRet = SearchPmLst(iIndex)
        ' A slot without an entry is ignored, so a wavelength chosen before any device is bound to
        ' the slot changes nothing.
        If nRet >= 0 Then
            tmp = ArrPMLst.Item(nRet)
            sCurWl = CStr(tmp.PMObj.GetWavelen())
            ' The device reporting 1310 while the combo holds "1310" counts as equal and nothing
            ' is written; choosing "1550" then calls setWavelen(1550) and stores "1550".
            If Not sCurWl = sText Then
                tmp.PMObj.setWavelen(CInt(sText))
                tmp.sWaveLen = sText
                ' tmp is a copy of the structure, so it replaces the old entry, which moves to the
                ' end of ArrPMLst.
                ArrPMLst.RemoveAt(nRet)
                ArrPMLst.Add(tmp)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Scans ArrPMLst from the start and returns the first index whose nTag matches, or -1 when
    ''' none does. With entries tagged 3, 1 and 2, iTag 2 gives 2 and iTag 5 gives -1.
    ''' </summary>
    Private Function SearchPmLst(ByVal iTag As Integer) As Integer
        Dim ret As Integer
        Dim tmp As stPowerMonitor
        Dim i As Integer

        ret = -1
        For i = 0 To ArrPMLst.Count - 1
            tmp = ArrPMLst.Item(i)
            If tmp.nTag = iTag Then
                ret = i
                Exit For
            End If
        Next

        Return ret

    End Function

    ''' <summary>
    ''' Maps a slot number and a control type to one of the form's 72 slot controls: type 1 gives
    ''' the wavelength combo, type 2 the power text box, any other type the serial-number combo.
    ''' </summary>
    Private Function GetChannelControl(ByVal nTag As Integer, ByVal nType As Integer) As System.Object

        Dim ctl As Object = Nothing

        If nType = 1 Then '1:wavelen
            Select Case nTag
                Case 1
                    ctl = Me.CbWL1
                Case 2
                    ctl = Me.CbWL2
                Case 3
                    ctl = Me.CbWL3
                Case 4
                    ctl = Me.CbWL4
                Case 5
                    ctl = Me.CbWL5
                Case 6
                    ctl = Me.CbWL6
                Case 7
                    ctl = Me.CbWL7
                Case 8
                    ctl = Me.CbWL8
                Case 9
                    ctl = Me.CbWL9
                Case 10
                    ctl = Me.CbWL10
                Case 11
                    ctl = Me.CbWL11
                Case 12
                    ctl = Me.CbWL12
                Case 13
                    ctl = Me.CbWL13
                Case 14
                    ctl = Me.CbWL14
                Case 15
                    ctl = Me.CbWL15
                Case 16
                    ctl = Me.CbWL16
                Case 17
                    ctl = Me.CbWL17
                Case 18
                    ctl = Me.CbWL18
                Case 19
                    ctl = Me.CbWL19
                Case 20
                    ctl = Me.CbWL20
                Case 21
                    ctl = Me.CbWL21
                Case 22
                    ctl = Me.CbWL22
                Case 23
                    ctl = Me.CbWL23
                Case 24
                    ctl = Me.CbWL24
                Case Else
            End Select
        ElseIf nType = 2 Then '2:Power
            Select Case nTag
                Case 1
                    ctl = Me.TxtPo1
                Case 2
                    ctl = Me.TxtPo2
                Case 3
                    ctl = Me.TxtPo3
                Case 4
                    ctl = Me.TxtPo4
                Case 5
                    ctl = Me.TxtPo5
                Case 6
                    ctl = Me.TxtPo6
                Case 7
                    ctl = Me.TxtPo7
                Case 8
                    ctl = Me.TxtPo8
                Case 9
                    ctl = Me.TxtPo9
                Case 10
                    ctl = Me.TxtPo10
                Case 11
                    ctl = Me.TxtPo11
                Case 12
                    ctl = Me.TxtPo12
                Case 13
                    ctl = Me.TxtPo13
                Case 14
                    ctl = Me.TxtPo14
                Case 15
                    ctl = Me.TxtPo15
                Case 16
                    ctl = Me.TxtPo16
                Case 17
                    ctl = Me.TxtPo17
                Case 18
                    ctl = Me.TxtPo18
                Case 19
                    ctl = Me.TxtPo19
                Case 20
                    ctl = Me.TxtPo20
                Case 21
                    ctl = Me.TxtPo21
                Case 22
                    ctl = Me.TxtPo22
                Case 23
                    ctl = Me.TxtPo23
                Case 24
                    ctl = Me.TxtPo24
                Case Else
            End Select
        Else '3:SN
            ' Every nType other than 1 and 2, not only 3, lands here.
            Select Case nTag
                Case 1
                    ctl = Me.CbSN1
                Case 2
                    ctl = Me.CbSN2
                Case 3
                    ctl = Me.CbSN3
                Case 4
                    ctl = Me.CbSN4
                Case 5
                    ctl = Me.CbSN5
                Case 6
                    ctl = Me.CbSN6
                Case 7
                    ctl = Me.CbSN7
                Case 8
                    ctl = Me.CbSN8
                Case 9
                    ctl = Me.CbSN9
                Case 10
                    ctl = Me.CbSN10
                Case 11
                    ctl = Me.CbSN11
                Case 12
                    ctl = Me.CbSN12
                Case 13
                    ctl = Me.CbSN13
                Case 14
                    ctl = Me.CbSN14
                Case 15
                    ctl = Me.CbSN15
                Case 16
                    ctl = Me.CbSN16
                Case 17
                    ctl = Me.CbSN17
                Case 18
                    ctl = Me.CbSN18
                Case 19
                    ctl = Me.CbSN19
                Case 20
                    ctl = Me.CbSN20
                Case 21
                    ctl = Me.CbSN21
                Case 22
                    ctl = Me.CbSN22
                Case 23
                    ctl = Me.CbSN23
                Case 24
                    ctl = Me.CbSN24
                Case Else
            End Select
        End If

        ' Nothing for any nTag outside 1 to 24, whatever the type.
        Return ctl

    End Function

    Private Sub ButFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButFile.Click

        With SaveFileDialog1
            .Title = "Save log,LOG"
            .FileName = ""
            .Filter = "Log Files (*.Log)|*.Log|所有文件(*.*) |*.*"
            .FilterIndex = 1
            ' The result of ShowDialog is not checked; because FileName was cleared just before, a
            ' cancelled dialog leaves it empty and the handler exits with the previous log path
            ' kept.
            .ShowDialog()
            If Len(.FileName) = 0 Then
                Exit Sub
            Else
                Dim sFile As String = .FileName
                TextBox1.Text = sFile
                g_LogFile = sFile
            End If
        End With
    End Sub

    Private Sub CkLog_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CkLog.CheckedChanged
        ' The dialog opens only when the box becomes checked and no path has been entered yet;
        ' unchecking, or checking with a path present, does nothing here.
        If CkLog.CheckState = CheckState.Checked And Trim(TextBox1.Text) = "" Then
            With SaveFileDialog1
                .Title = "Save log,LOG"
                .FileName = ""
                .Filter = "Log Files (*.Log)|*.Log|所有文件(*.*) |*.*"
                .FilterIndex = 1
                .ShowDialog()
                ' A cancelled dialog leaves the box checked with TextBox1 and g_LogFile unchanged.
                If Len(.FileName) = 0 Then
                    Exit Sub
                Else
                    Dim sFile As String = .FileName
                    TextBox1.Text = sFile
                    g_LogFile = sFile
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Returns True when the folder already exists or is created, and False when creation throws
    ''' for any reason.
    ''' </summary>
    Private Function CreateDir(ByVal strPath As String) As Boolean

        Try
            If Not Directory.Exists(strPath) Then
                Directory.CreateDirectory(strPath)
            End If
        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function

    Private Sub CopyLicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyLicenseToolStripMenuItem.Click

        Try
            Dim dstFile As String
            Dim orgFile As String = ""
            Dim fileName As String

            With OpenFileDialog1
                .Title = "Select License files to import"
                .FileName = ""
                .Filter = "Lic Files (*.lic)|*.LIC|All files(*.*) |*.*"
                .FilterIndex = 1
                .ShowDialog()
                If Len(.FileName) = 0 Then
                    Exit Sub
                Else
                    orgFile = .FileName
                    fileName = .SafeFileName
                End If
            End With

            '检查文件是否有效
            If orgFile <> "" Then
                ' Only a file that passes CheckLicenseList is copied; that function shows its own
                ' error box, so a rejected file ends here with no further message.
                If CheckLicenseList(orgFile) = True Then
                    dstFile = g_LicenseFilePath & "\" & fileName
                    ' The copy keeps the file name and overwrites any license of the same name
                    ' already in g_LicenseFilePath.
                    System.IO.File.Copy(orgFile, dstFile, True)
                    MsgBox("License file(" & fileName & ") has been imported(to " & g_LicenseFilePath & ") . To get Licenses available, please restart the software.")
                End If
            End If

        Catch ex As Exception
            ' Errors from the dialog or the copy, such as a missing target folder, are shown here.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the file as a sequence of single values, turns each into one byte, decodes the bytes
    ''' as text and requires the license marker in it. Any failure shows a message box and returns
    ''' False.
    ''' </summary>
    Private Function CheckLicenseList(ByVal sFilePath As String) As Boolean
        Dim blnSuccess As Boolean = True

        Dim fs As System.IO.FileStream
        Dim br As System.IO.BinaryReader
        Dim fvalue As Single
        Dim nLength As Integer
        Dim byLic() As Byte
        Try
            Dim bln As Boolean = System.IO.File.Exists(sFilePath)
            ' A path that does not exist skips the check, and the result stays True.
            If bln = True Then
                fs = New System.IO.FileStream(sFilePath, IO.FileMode.Open, IO.FileAccess.Read)
                br = New System.IO.BinaryReader(fs)

                ' The file is read in 4-byte single values, one per text byte; a length that is
                ' not a multiple of 4 makes ReadSingle throw at the end, and the file is rejected.
                While br.BaseStream.Position < (br.BaseStream.Length)
                    fvalue = br.ReadSingle
                    ReDim Preserve byLic(nLength)
                    ' CByte rounds each value to the nearest whole number and throws on anything
                    ' outside 0 to 255, which also rejects the file; the singles 35.0 and 0.0 give
                    ' the bytes 35 and 0.
                    byLic(nLength) = CByte(fvalue)
                    nLength += 1
                End While
                br.Close()
                fs.Close()
                Dim sCk As String
                ' Encoding.Unicode is UTF-16 little-endian, two bytes per character, so the bytes
                ' 35 and 0 give "#". An empty file leaves byLic as Nothing, and GetString throws,
                ' rejecting the file.
                sCk = System.Text.Encoding.Unicode.GetString(byLic)
                ' The marker may appear anywhere in the decoded text.
                If InStr(sCk, "#BravoRo S500 License Management File") <= 0 Then
                    Throw New Exception("Illegal LICENSE file to import")
                End If
            End If
        Catch ex As Exception
            blnSuccess = False
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Import License File Error")
        End Try

        Return blnSuccess
    End Function

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' ShowDialog blocks the main form until the about box is closed.
        AboutBox.ShowDialog()
    End Sub

End Class
