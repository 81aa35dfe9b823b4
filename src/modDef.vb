Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Public Module modDef

    ''' <summary>
    ''' There is one record per slot. It is a Structure, so copies taken from ArrPMLst must be
    ''' written back to take effect.
    ''' </summary>
    Public Structure stPowerMonitor
        Dim sCom As String              'Port number
        Dim sSerialNo As String         'Serial NO.
        Dim sWaveLen As String          'wave length
        Dim PMObj As CPM_S500            'OBJ of Power monitor
        Dim isLicense As Boolean        'Package
        Dim isUse As Boolean            'Is using
        ''' <summary>
        ''' SearchPmLst compares this value with the Tag of the slot's controls.
        ''' </summary>
        Dim nTag As Integer             'Reference NO.(increasement)
    End Structure

    Public g_ComLst() As String
    Public g_LicenseFilePath As String
    Public g_RunPM As Boolean
    Public g_LogFile As String

    Declare Function getSerialEx Lib "S500API_NEO.dll" Alias "getSerial" (ByVal szPort As String, ByVal szSN As String, ByVal iSize As Integer) As Integer
    Declare Function openMonitor Lib "S500API_NEO.dll" (ByVal szPort As String) As Integer
    Declare Function closeMonitor Lib "S500API_NEO.dll" (ByVal szPort As String) As Integer

    ''' <summary>
    ''' Opens the port, reads the serial number, and closes the port again. The count returned by
    ''' getSerial is taken as the length of the serial number; a negative count, the library's
    ''' error, gives an empty serial number.
    ''' </summary>
    Public Function GetPMSN(ByVal strCom As String) As String
        Dim strSN As String = ""
        Dim iRet As Integer
        iRet = openMonitor(strCom)

        Dim strVal As String
        ' Declare passes a ByVal String as a writable buffer, so it is pre-sized to the 255
        ' characters announced in iSize.
        strVal = New String(Chr(0), 255)
        iRet = getSerialEx(strCom, strVal, 255)
        If iRet > 0 Then strSN = Left(strVal, iRet)

        iRet = closeMonitor(strCom)

        Return strSN

    End Function

    ''' <summary>
    ''' Collects the port names stored under SERIALCOMM whose value name contains "USB". ComLst is
    ''' grown one element per match, and it is left as passed in when nothing matches. If the key is
    ''' missing, OpenSubKey returns Nothing and the resulting exception is shown in a message box.
    ''' </summary>
    Public Sub CommSerial(ByRef ComLst() As String)

        Dim sCom As String
        Dim j As Integer = 0
        Try
            Dim RKey As RegistryKey
            Dim SKey As RegistryKey

            RKey = Registry.LocalMachine
            SKey = RKey.OpenSubKey("HARDWARE\DEVICEMAP\SERIALCOMM", False)

            Dim CurAllValue() As String = SKey.GetValueNames()

            For Each ValName As String In CurAllValue
                sCom = SKey.GetValue(ValName)

                If InStr(ValName, "USB") > 0 Then
                    ReDim Preserve ComLst(0 To j)
                    ComLst(j) = sCom
                    j += 1
                End If
            Next
            SKey.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Module
