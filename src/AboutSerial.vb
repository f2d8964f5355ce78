' An About dialog that shows the assembly name and its file major.minor version, and that can
' launch the system information tool found through the local-machine registry. A shared default
' instance is created lazily by DefInstance, and the constructor stores itself in that same slot.
' StartSysInfo tries two registry locations in turn through GetKeyValue. It then runs the
' resulting path, or shows a message if any step fails.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Friend Class AboutSerial
	Inherits System.Windows.Forms.Form
	
	Private Declare Function RegOpenKeyEx Lib "advapi32" Alias "RegOpenKeyExA" (ByVal hKey As Integer, ByVal lpSubKey As String, ByVal ulOptions As Integer, ByVal samDesired As Integer, ByRef phkResult As Integer) As Integer
	Private Declare Function RegQueryValueEx Lib "advapi32" Alias "RegQueryValueExA" (ByVal hKey As Integer, ByVal lpValueName As String, ByVal lpReserved As Integer, ByRef lpType As Integer, ByVal lpData As String, ByRef lpcbData As Integer) As Integer
	Private Declare Function RegCloseKey Lib "advapi32" (ByVal hKey As Integer) As Integer
	
	Private Shared m_vb6FormDefInstance As AboutSerial
	Private Shared m_InitializingDefInstance As Boolean
	
	Const READ_CONTROL As Integer = &H20000
	Const KEY_QUERY_VALUE As Short = &H1s
	Const KEY_SET_VALUE As Short = &H2s
	Const KEY_CREATE_SUB_KEY As Short = &H4s
	Const KEY_ENUMERATE_SUB_KEYS As Short = &H8s
	Const KEY_NOTIFY As Short = &H10s
	Const KEY_CREATE_LINK As Short = &H20s
	''' <summary>
	''' Sum of the separate access flags, declared as Double; with Option Strict Off it is converted
	''' to Integer when passed to RegOpenKeyEx.
	''' </summary>
	Const KEY_ALL_ACCESS As Double = KEY_QUERY_VALUE + KEY_SET_VALUE + KEY_CREATE_SUB_KEY + KEY_ENUMERATE_SUB_KEYS + KEY_NOTIFY + KEY_CREATE_LINK + READ_CONTROL
	
	Const HKEY_LOCAL_MACHINE As Integer = &H80000002
	Const ERROR_SUCCESS As Short = 0
	Const REG_SZ As Short = 1
	Const REG_DWORD As Short = 4
	
	Const gREGKEYSYSINFOLOC As String = "SOFTWARE\Microsoft\Shared Tools Location"
	Const gREGVALSYSINFOLOC As String = "MSINFO"
	Const gREGKEYSYSINFO As String = "SOFTWARE\Microsoft\Shared Tools\MSINFO"
	Const gREGVALSYSINFO As String = "PATH"

    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            ' While DefInstance is building the form, the new instance becomes the shared default.
            ' Otherwise it takes the slot only if this type declares the program entry point, and
            ' any failure of that reflection check is ignored.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

    Public Shared Property DefInstance() As AboutSerial
        Get
            ' Builds a new form when none exists or the last one was disposed. The flag makes the
            ' constructor register the new form as the default.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New AboutSerial()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As AboutSerial)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub cmdSysInfo_Click()
        Call StartSysInfo()
    End Sub

    Private Sub cmdOK_Click()
        Me.Close()
    End Sub

    Private Sub AboutSerial_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Me.Text = "About " & System.Reflection.Assembly.GetExecutingAssembly.GetName.Name
        lblVersion.Text = "Version " & CStr(System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location).FileMajorPart) & "." & CStr(System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location).FileMinorPart)
        lblTitle.Text = System.Reflection.Assembly.GetExecutingAssembly.GetName.Name

    End Sub

    Sub StartSysInfo()
        On Error GoTo SysInfoErr

        Dim rc As Integer
        Dim SysInfoPath As String

        ' A value found under the first key is used unchanged as the program path. The fallback
        ' key gives a folder, which gets MSINFO32.EXE appended only if Dir finds the file there.
        If GetKeyValue(HKEY_LOCAL_MACHINE, gREGKEYSYSINFO, gREGVALSYSINFO, SysInfoPath) Then
        ElseIf GetKeyValue(HKEY_LOCAL_MACHINE, gREGKEYSYSINFOLOC, gREGVALSYSINFOLOC, SysInfoPath) Then
            If Dir(SysInfoPath & "\MSINFO32.EXE") <> "" Then
                SysInfoPath = SysInfoPath & "\MSINFO32.EXE"
            Else
                GoTo SysInfoErr
            End If
        Else
            GoTo SysInfoErr
        End If

        ' A failure from Shell also reaches SysInfoErr through the On Error handler.
        rc = Shell(SysInfoPath, vbNormalFocus)

        GoTo SysInfoExit
SysInfoErr:
        MsgBox("System Information Is Unavailable At This Time", MsgBoxStyle.OkOnly)
SysInfoExit:
    End Sub

    ''' <summary>
    ''' Returns True when the key opens and the value is read. KeyVal is set only for string and
    ''' DWORD types, and other types leave it unchanged. Any failure clears KeyVal and returns
    ''' False.
    ''' </summary>
    Public Function GetKeyValue(ByRef KeyRoot As Integer, ByRef KeyName As String, ByRef SubKeyRef As String, ByRef KeyVal As String) As Boolean
        Dim i As Integer
        Dim rc As Integer
        Dim hKey As Integer
        Dim hDepth As Integer
        Dim KeyValType As Integer
        Dim tmpVal As String
        Dim lpcbData As Integer

        rc = RegOpenKeyEx(KeyRoot, KeyName, 0, KEY_ALL_ACCESS, hKey)
        If (rc <> ERROR_SUCCESS) Then GoTo GetKeyError

        ' A 1024-character buffer is passed with its capacity, and RegQueryValueEx overwrites
        ' lpcbData with the size it actually returned.
        tmpVal = New String(ChrW(0), 1024)
        lpcbData = 1024

        rc = RegQueryValueEx(hKey, SubKeyRef, 0, KeyValType, tmpVal, lpcbData)
        If (rc <> ERROR_SUCCESS) Then GoTo GetKeyError

        ' The returned size counts the terminating NUL. For example, "C:\X" comes back with
        ' lpcbData 5, character 5 is NUL, and 4 characters are kept.
        If (Asc(Mid(tmpVal, lpcbData, 1)) = 0) Then
            tmpVal = Strings.Left(tmpVal, lpcbData - 1)
        Else
            tmpVal = Strings.Left(tmpVal, lpcbData)
        End If

        Select Case KeyValType
            Case REG_SZ
                KeyVal = tmpVal
            Case REG_DWORD
                ' Appends each character code in hex from the last character to the first, reading
                ' the value most significant first. VB6.Format then converts the "&h" string.
                For i = Len(tmpVal) To 1 Step -1
                    KeyVal = KeyVal & Hex(Asc(Mid(tmpVal, i, 1)))
                Next
                KeyVal = VB6.Format("&h" + KeyVal)
        End Select

        GetKeyValue = True
        rc = RegCloseKey(hKey)
        Exit Function

GetKeyError:
        KeyVal = ""
        GetKeyValue = False
        rc = RegCloseKey(hKey)
    End Function

End Class
