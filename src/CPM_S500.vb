''' <summary>
''' Wraps a native power-meter library (S500API_NEO.dll), where every call names the device by a
''' port string that is stored once and passed on each request. Construction stores the port and
''' opens the monitor at once. Each wrapper turns the library's integer or double result into a
''' Boolean or out value. The text getters hand the DLL a 255-character buffer and trim it to the
''' returned length.
''' </summary>
Public Class CPM_S500
    ''' <summary>
    ''' Set only by the constructor, so one instance always talks to the same port.
    ''' </summary>
    Private m_csPort As String

    Sub New(ByVal strPort As String)
        m_csPort = strPort
        ' Open's Boolean result is dropped here, so construction completes whether or not the
        ' library reports success.
        Open()
    End Sub
    ''' <summary>
    ''' With Declare, ByVal String arguments go out as ANSI buffers whose contents the DLL can write
    ''' back. The buffer-filling getters below rely on this.
    ''' </summary>
    Private Declare Function openMonitor Lib "S500API_NEO.dll" (ByVal szPort As String) As Integer
    Private Declare Function closeMonitor Lib "S500API_NEO.dll" (ByVal szPort As String) As Integer
    Private Declare Function getSerial Lib "S500API_NEO.dll" (ByVal szPort As String, ByVal szSN As String, ByVal iSize As Integer) As Integer
    Private Declare Function getPower Lib "S500API_NEO.dll" (ByVal szPort As String) As Double
    Private Declare Function isOpen Lib "S500API_NEO.dll" (ByVal szPort As String) As Integer
    Private Declare Function flush Lib "S500API_NEO.dll" (ByVal szPort As String) As Integer
    Private Declare Function setWavelength Lib "S500API_NEO.dll" (ByVal szPort As String, ByVal iWaveLen As Integer) As Integer
    Private Declare Function getWavelength Lib "S500API_NEO.dll" (ByVal szPort As String) As Integer
    Private Declare Function getChannel Lib "S500API_NEO.dll" (ByVal szPort As String) As Integer
    Private Declare Function getSampleRate Lib "S500API_NEO.dll" (ByVal szPort As String) As Integer
    Private Declare Function setSampleRate Lib "S500API_NEO.dll" (ByVal szPort As String, ByVal chRate As Char) As Integer
    Private Declare Function getMode Lib "S500API_NEO.dll" (ByVal szPort As String) As Integer
    Private Declare Function setMode Lib "S500API_NEO.dll" (ByVal szPort As String, ByVal chMode As Char) As Integer
    Private Declare Function getPolarization Lib "S500API_NEO.dll" (ByVal szPort As String) As Integer
    Private Declare Function setPolarization Lib "S500API_NEO.dll" (ByVal szPort As String, ByVal iPol As Integer) As Integer
    Private Declare Function getBatteryPower Lib "S500API_NEO.dll" (ByVal szPort As String) As Integer
    Private Declare Function setLicenseFilePath Lib "S500API_NEO.dll" (ByVal szPort As String, ByVal szPath As String) As Integer
    Private Declare Function getModel Lib "S500API_NEO.dll" (ByVal szPort As String, ByVal szModel As String, ByVal iSize As Integer) As Integer
    Private Declare Function getRevInfo Lib "S500API_NEO.dll" (ByVal szPort As String, ByVal szRevInfo As String, ByVal iSize As Integer) As Integer
    Private Declare Function getLastError Lib "S500API_NEO.dll" (ByVal szPort As String, ByVal szErrorInfo As String, ByVal iSize As Integer) As Integer
    Private Declare Function isLicensed Lib "S500API_NEO.dll" (ByVal szPort As String) As Integer


    Function Open() As Boolean
        Dim piRes As Integer
        piRes = openMonitor(m_csPort)
        ' Only a return of exactly 1 counts as opened; 0, negatives and other values all give
        ' False.
        If piRes = 1 Then
            Return True
        Else
            Return False
        End If

    End Function
    Function Close() As Boolean
        ' closeMonitor's return code is ignored, and the method reports True regardless.
        closeMonitor(m_csPort)
        Return True
    End Function

    Function setWavelen(ByVal iWaveLen As Integer) As Boolean
        Dim iRes As Integer
        iRes = setWavelength(m_csPort, iWaveLen)
        ' The Integer converts implicitly to Boolean: 0 gives False and any nonzero value gives
        ' True, so 1 and -1 both return True.
        Return iRes
    End Function
    Function GetWavelen() As Integer
        Return getWavelength(m_csPort)
    End Function

    '根据源代码 
    Function GetSN(ByRef strSN) As Boolean
        Dim strVal As String = New String(ControlChars.NullChar, 255)
        Dim iLen As Integer
        ' The buffer is pre-filled with 255 nulls so the library has room to write. Left then
        ' keeps only the returned length; a negative length is the library's error.
        iLen = getSerial(m_csPort, strVal, 255)
        If iLen < 0 Then Return False
        ' strSN is untyped, so it receives the String as an Object. A returned length of 0 yields
        ' an empty string and still reports success.
        strSN = Left(strVal, iLen)

        Return True
    End Function
    Function GetPow(ByRef dPower As Double) As Boolean
        Dim dRet As Double
        dRet = getPower(m_csPort)
        ' Readings above 99 are treated as invalid and replaced by -100 with a False result. For
        ' example, 120.0 gives -100 and False, while 99.0 passes through unchanged.
        If dRet > 99 Then
            dPower = -100
            Return False
        Else
            dPower = dRet
            Return True
        End If
    End Function
    Sub setLicenseFilePath(ByVal strPath As String)
        Dim iret As Integer
        ' Passing two arguments selects the DLL declaration rather than this one-argument Sub. Its
        ' return code is discarded.
        iret = setLicenseFilePath(m_csPort, strPath)
    End Sub

    Function GetModelNum(ByRef strModel As String) As Boolean
        Dim strVal As String = New String(ControlChars.NullChar, 255)
        Dim iLen As Integer
        ' Same buffer pattern as GetSN: a negative length means failure, otherwise the text is cut
        ' to iLen characters.
        iLen = getModel(m_csPort, strVal, 255)
        If iLen < 0 Then Return False
        strModel = Left(strVal, iLen)
        Return True
    End Function
    Function GetRevInfor(ByRef strRev As String) As Boolean
        Dim strVal As String = New String(ControlChars.NullChar, 255)
        Dim iLen As Integer
        iLen = getRevInfo(m_csPort, strVal, 255)
        If iLen < 0 Then Return False
        strRev = Left(strVal, iLen)
        Return True
    End Function
    Function getLastError(ByRef strError As String) As Boolean
        Dim strVal As String = New String(ControlChars.NullChar, 255)
        Dim iLen As Integer
        ' The three-argument call resolves to the DLL declaration, not to this one-argument
        ' overload of the same name.
        iLen = getLastError(m_csPort, strVal, 255)
        If iLen < 0 Then Return False
        strError = Left(strVal, iLen)
        Return True
    End Function
    Function isLicensed() As Boolean
        Dim iRes As Integer
        ' Passing the port resolves to the DLL declaration. As with Open, only a return of 1
        ' counts as licensed.
        iRes = isLicensed(m_csPort)
        If iRes = 1 Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
