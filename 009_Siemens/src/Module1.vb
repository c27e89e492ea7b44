''' <summary>
''' Holds the program's shared state as public module fields, with the Windows API declarations it
''' needs and startup routines that fill part of that state. Two routines walk the subkeys of a
''' machine-wide registry key, read install folders from each one, and record which installs contain
''' a given editor executable. They then read editors.ini in the program folder to pick one editor
''' path and derive its companion paths. Two more routines each read a single registry value: a
''' file-type open command and a per-user license flag. Every routine reports only through the
''' public fields, so callers must run it before reading MPSEditorPath, EDMEditorPath, AdobePath,
''' PostLicenseSupport, Template, Control or Direct.
''' </summary>
Module Module1

    ''' <summary>
    ''' Two 32-bit halves of a 64-bit Windows file time; RegEnumKeyEx fills it with each subkey's
    ''' last write time, which the routines here never read.
    ''' </summary>
    Public Structure FILETIME
        Dim dwLowDateTime As Integer
        Dim dwHighDateTime As Integer
    End Structure

    ''' <summary>
    ''' Mirrors the native fixed version block field for field as 32-bit Integers, so VerQueryValue
    ''' data can map onto it; each MS/LS pair holds a version as four 16-bit parts.
    ''' </summary>
    Public Structure VS_FIXEDFILEINFO
        Dim dwSignature As Integer
        Dim dwStrucVersion As Integer
        Dim dwFileVersionMS As Integer     '  e.g. 0x00030010= "3.10"
        Dim dwFileVersionLS As Integer     '  e.g. 0x00000031= "0.31"
        Dim dwProductVersionMS As Integer  '  e.g. 0x00030010= "3.10"
        Dim dwProductVersionLS As Integer  '  e.g. 0x00000031= "0.31"
        Dim dwFileFlagsMask As Integer
        Dim dwFileFlags As Integer         '  e.g. VFF_DEBUG Or VFF_PRERELEASE
        Dim dwFileOS As Integer            '  e.g. VOS_DOS_WINDOWS16
        Dim dwFileType As Integer          '  e.g. VFT_DRIVER
        Dim dwFileSubtype As Integer       '  e.g. VFT2_DRV_KEYBOARD
        Dim dwFileDateMS As Integer
        Dim dwFileDateLS As Integer
    End Structure

    Public TestDirectory As String
    ''' <summary>
    ''' File type codes to compare with dwFileType of VS_FIXEDFILEINFO.
    ''' </summary>
    Public Const VFT_UNKNOWN As Integer = 0&
    Public Const VFT_APP As Integer = 1&
    Public Const VFT_DLL As Integer = 2&
    Public Const VFT_DRV As Integer = 3&
    Public Const VFT_FONT As Integer = 4&
    Public Const VFT_VXD As Integer = 5&
    Public Const VFT_STATIC_LIB As Integer = 7&
    Public verbuf() As Byte
    Public FileName As String

    Public CompileMsg(50) As String
    Public Post As String
    Public Compiler As String
    Public Product As String
    Public BrowseDir As String
    Public SavePath As String
    Public SaveMasterPath As String
    Public Browsing As Short
    Public NewPostLibPath As String
    Public NewGeneralLibPath As String
    Public NewProbeLibPath As String
    Public NewMultiTurretLibPath As String
    Public NewSavePostPath As String
    Public SourcePath As String
    Public GenName As String
    Public CommandPath As String
    Public BadPath As Short
    Public SPath As String
    Public LineCount As Integer
    Public SaveFiles(10000) As String 'Array for replace string function
    Public Header(50) As String
    Public DrillOper(500) As String
    Public MillOper(500) As String
    Public LatheOper(500) As String
    Public SectionList(200) As String
    Public SectionNumber(200) As String
    Public SectionName(200) As String
    Public NoCodeSectionName(200) As String
    Public MillArray(500) As String
    Public LatheArray(500) As String
    Public Undolist(20) As String
    Public System_Renamed As String
    Public Machine As String
    Public Control As String
    Public CModal(500) As Object
    Public NonModal(500) As Object
    Public Template As String
    Public SaveTemplate As String
    Public Direct As String
    Public Path As String
    Public Library As String
    Public Attach As String
    Public Setup As String
    Public ToolFile As String
    Public ToolNumber As String
    Public AttachCW As String
    Public SectionCount As Short
    Public Section As String
    Public MiscSections As String
    Public MiscPostParam As String
    Public McodeGcodeParam As String
    Public TimingCount As Integer
    Public Preferences As String
    Public ReturnTo As String
    Public OldSource As String
    Public Controller As String
    Public CtlDirectory As String
    Public MasterATRDirectory As String
    Public SaveFontSize As Short
    Public SaveFontStyle As Short
    Public SaveFont As String
    Public SaveBackColor As Integer
    Public SaveForeColor As Integer
    Public SFontSize As String
    Public SFontStyle As String
    Public SFont As String
    Public SBack As String
    Public SFore As String
    Public KeyErrorBox As String
    Public KeyErrorMsg1 As String
    Public KeyErrorMsg2 As String
    Public SpindleDir(3) As String
    Public AxisType As String
    Public CoordType As String
    Public MachineSimulator As String
    Public BasePointX As String
    Public BasePointY As String
    Public BasePointZ As String
    Public FirstRotaryMin As String
    Public FirstRotaryMax As String
    Public SecondRotaryMin As String
    Public SecondRotaryMax As String
    Public FirstRotaryDir(3) As String
    Public SecondRotaryDir(3) As String
    Public KinFile As Short
    Public FirstLoad As Short
    Public CompilerFirstLine As String
    Public CompilerPath As String
    Public CompilerINIPath As String
    Public TInt As Integer
    Public TSInt As Integer
    Public TSPoint As Integer
    Public MPSEditorPath As String
    Public MPSHelpPath As String
    ''' <summary>
    ''' Parallel lists filled by RegistryQuery from slot 1 upward, and slot 0 is never used; one
    ''' slot index holds a subkey name, its editor executable and its help PDF, and the first empty
    ''' MPSVersion slot ends the list.
    ''' </summary>
    Public MPSVersion(100) As String
    Public MPSVersionPath(100) As String
    Public MPSVersionHelpPath(100) As String
    Public EDMEditorPath As String
    Public EDMEditorSetupPath As String
    Public EDMHelpPath As String
    ''' <summary>
    ''' Parallel lists filled by EDMRegistryQuery in the same way; EDMVersionHelpPath receives the
    ''' path of a third executable rather than a help file.
    ''' </summary>
    Public EDMVersion(100) As String
    Public EDMVersionPath(100) As String
    Public EDMVersionSetupPath(100) As String
    Public EDMVersionHelpPath(100) As String
    Public ECEditorPath As String
    Public AdobePath As String
    ''' <summary>
    ''' Set to 1 by PostLicenseRegistryQuery only when the per-user value equals 1; otherwise it
    ''' stays 0.
    ''' </summary>
    Public PostLicenseSupport As Short


    ''' <summary>
    ''' ANSI entry point of the HTML Help control; uCommand takes one of the HH_ values below, and
    ''' the meaning of dwData depends on that command.
    ''' </summary>
    Declare Function HtmlHelp Lib "hhctrl.ocx" Alias "HtmlHelpA" (ByVal hwndCaller As Integer, _
ByVal pszFile As String, _
ByVal uCommand As Integer, _
ByVal dwData As Integer) As Integer

    ''' <summary>
    ''' The ANSI ("A") entry points are declared, so String arguments are marshalled as ANSI text;
    ''' Integer is 32 bits, which matches DWORD and matches handles in a 32-bit process.
    ''' </summary>
    Public Declare Function GetFileVersionInfoSize Lib "version.dll" Alias "GetFileVersionInfoSizeA" (ByVal lptstrFilename As String, ByRef lpdwHandle As Integer) As Integer
    Public Declare Function GetFileVersionInfo Lib "version.dll" Alias "GetFileVersionInfoA" (ByVal lptstrFilename As String, ByVal dwHandle As Integer, ByVal dwLen As Integer, ByRef lpData As Byte) As Integer
    Public Declare Function VerLanguageName Lib "version.dll" Alias "VerLanguageNameA" (ByVal wLang As Integer, ByVal szLang As String, ByVal nSize As Integer) As Integer
    Public Declare Function VerQueryValue Lib "version.dll" Alias "VerQueryValueA" (ByRef pBlock As Byte, ByVal lpSubBlock As String, ByRef lplpBuffer As Integer, ByRef puLen As Integer) As Integer
    Public Declare Function GetProfileString Lib "kernel32" Alias "GetProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer) As Integer
    Public Declare Function RegOpenKey Lib "advapi32.dll" Alias "RegOpenKeyA" (ByVal hKey As Integer, ByVal lpSubKey As String, ByRef phkResult As Integer) As Integer
    Public Declare Function RegOpenKeyEx Lib "advapi32.dll" Alias "RegOpenKeyExA" (ByVal hKey As Integer, ByVal lpSubKey As String, ByVal ulOptions As Integer, ByVal samDesired As Integer, ByRef phkResult As Integer) As Integer
    Public Declare Function RegCloseKey Lib "advapi32.dll" (ByVal hKey As Integer) As Integer
    Public Declare Function RegQueryValueEx Lib "advapi32.dll" Alias "RegQueryValueExA" (ByVal hKey As Integer, ByVal lpValueName As String, ByVal lpReserved As Integer, ByRef lpType As Integer, ByRef lpData As Integer, ByRef lpcbData As Integer) As Integer
    ''' <summary>
    ''' Same entry point as RegQueryValueEx, but lpData is a ByVal String so a preallocated string
    ''' receives text; passing vbNullString sends a null pointer, and that call only reports the
    ''' needed byte count in lpcbData.
    ''' </summary>
    Private Declare Function RegQueryValueExStr Lib "advapi32.dll" Alias "RegQueryValueExA" (ByVal hKey As Integer, ByVal lpValueName As String, ByVal lpReserved As Integer, ByRef lpType As Integer, ByVal lpData As String, ByRef lpcbData As Integer) As Integer
    Public Declare Function RegEnumKey Lib "advapi32.dll" Alias "RegEnumKeyA" (ByVal hKey As Integer, ByVal dwIndex As Integer, ByVal lpName As String, ByVal cbName As Integer) As Integer
    ''' <summary>
    ''' On input lpcbName is the buffer size in characters, and on output it is the name length
    ''' without the terminator; a nonzero result for an index past the last subkey is what ends the
    ''' enumeration loops below.
    ''' </summary>
    Public Declare Function RegEnumKeyEx Lib "advapi32.dll" Alias "RegEnumKeyExA" (ByVal hKey As Integer, ByVal dwIndex As Integer, ByVal lpName As String, ByRef lpcbName As Integer, ByVal lpReserved As Integer, ByVal lpClass As String, ByRef lpcbClass As Integer, ByRef lpftLastWriteTime As FILETIME) As Integer
    Public Declare Function GetWindowsDirectory Lib "kernel32" Alias "GetWindowsDirectoryA" (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer

    Private Const HH_DISPLAY_TOPIC = &H0
    Private Const HH_SET_WIN_TYPE = &H4
    Private Const HH_GET_WIN_TYPE = &H5
    Private Const HH_GET_WIN_HANDLE = &H6
    Private Const HH_DISPLAY_TEXT_POPUP = &HE
    Private Const HH_HELP_CONTEXT = &HF
    Private Const HH_TP_HELP_CONTEXTMENU = &H10
    Private Const HH_TP_HELP_WM_HELP = &H11
    Public Const HH_HELP_FINDER = &H0

    ''' <summary>
    ''' Predefined root key handles; because they have the high bit set, they are negative as 32-bit
    ''' Integers.
    ''' </summary>
    Public Const HKEY_CLASSES_ROOT = &H80000000
    Public Const HKEY_CURRENT_USER = &H80000001
    Public Const HKEY_LOCAL_MACHINE = &H80000002
    Public Const HKEY_USERS = &H80000003
    Public Const HKEY_PERFORMANCE_DATA = &H80000004
    Public Const SYNCHRONIZE = &H100000

    Public Const STANDARD_RIGHTS_READ = &H20000
    Public Const STANDARD_RIGHTS_WRITE = &H20000
    Public Const STANDARD_RIGHTS_EXECUTE = &H20000
    Public Const STANDARD_RIGHTS_REQUIRED = &HF0000
    Public Const STANDARD_RIGHTS_ALL = &H1F0000

    Public Const KEY_QUERY_VALUE = &H1
    Public Const KEY_SET_VALUE = &H2
    Public Const KEY_CREATE_SUB_KEY = &H4
    Public Const KEY_ENUMERATE_SUB_KEYS = &H8
    Public Const KEY_NOTIFY = &H10
    Public Const KEY_CREATE_LINK = &H20
    ''' <summary>
    ''' Read access is &amp;H20000 Or &amp;H1 Or &amp;H8 Or &amp;H10 = &amp;H20019; And Not
    ''' SYNCHRONIZE clears bit &amp;H100000, which none of the ORed values sets.
    ''' </summary>
    Public Const KEY_READ = (STANDARD_RIGHTS_READ Or KEY_QUERY_VALUE Or KEY_ENUMERATE_SUB_KEYS Or KEY_NOTIFY) And (Not SYNCHRONIZE)
    Public Const KEY_WRITE = True
    Public Const KEY_EXECUTE = True
    Public Const KEY_ALL_ACCESS = True
    ''' <summary>
    ''' Registry functions return zero on success, and every result below is compared against this
    ''' value.
    ''' </summary>
    Public Const ERROR_SUCCESS As Short = 0S

    ''' <summary>
    ''' Native export with no arguments; a Declare'd Boolean return is marshalled as a 4-byte Win32
    ''' BOOL.
    ''' </summary>
    Public Declare Function Compile_Post Lib "loadfdll.dll" () As Boolean

    ''' <summary>
    ''' Records every install whose editor executable exists, then sets MPSEditorPath and
    ''' MPSHelpPath from editors.ini. Both paths are reset to "" first, so any early exit leaves
    ''' them empty.
    ''' </summary>
    Public Sub RegistryQuery()
        Dim FTime As FILETIME 'a FILETIME struct to populate
        ' lCKeys starts at 0 as the enumeration index, and lNull stays 0 for the reserved
        ' arguments.
        Dim lKey, lCKeys, lRes, lNull As Integer
        Dim x As Object
        Dim y As Integer
        Dim szsKey As String
        Dim szCkey As String
        Dim lCkey2 As Object  '<- this is critical, unless this
        Dim lCMAXSKey2 As Integer '  variable is declared as an object,
        ' r holds full subkey paths and t the bare subkey names, indexed together; s and u hold
        ' candidate editor and help paths, one slot per value read. Each array spans 0 to 100, so
        ' a 101st entry raises an error that ErrorTrap absorbs.
        Dim r() As String
        ReDim r(100)
        Dim s() As String
        ReDim s(100)
        Dim t() As String
        ReDim t(100)
        Dim u() As String
        ReDim u(100)
        Dim lngRet As String
        Dim Part1 As String
        Dim w As Short
        Dim v As Short
        Dim z1 As Short
        Dim IniOpen As Boolean
        Dim objRef As Object
        Dim test As Object
        Dim Arraypath() As String
        ReDim Arraypath(20)
        ' objRef becomes a FileSystemObject only after a value is read; the later FileExists call
        ' runs only when MPSVersion(1) is filled, and by then the object exists.
        objRef = ""
        MPSEditorPath = ""
        MPSHelpPath = ""
        ' Any runtime error jumps to ErrorTrap, which closes the ini file or key if open and
        ' returns silently, keeping whatever was filled so far.
        On Error GoTo ErrorTrap '<-on error recovery

        ' The public lists must be wiped because the For loop near the end stops at the first
        ' empty MPSVersion slot, and stale entries from an earlier call would otherwise survive.
        For y = 1 To 100
            r(y) = ""
            MPSVersion(y) = ""
            MPSVersionPath(y) = ""
            MPSVersionHelpPath(y) = ""
            s(y) = ""
            u(y) = ""
        Next

        'lets pass the necessary arguments to open a key handle to the defined key (item 1)
        lRes = RegOpenKeyEx(HKEY_LOCAL_MACHINE, "software\ralbeto\camworks", 0, KEY_READ, lKey)
        ' If the base key cannot be opened, the routine returns with all lists and paths empty.
        If lRes <> ERROR_SUCCESS Then Exit Sub

        'note that we always know how long szCkey needs to be in advance (just pass max string length)
        'note, also that we want to initialize the value of each BYREF var before passing just in case
        'setting the buffers to some known quantity
        w = 1
        Do
            ' Both sizes are reset on every pass because RegEnumKeyEx overwrites them with the
            ' lengths it wrote.
            lCkey2 = 2000
            lCMAXSKey2 = 2000
            szCkey = New String(Chr(0), lCkey2)
            szsKey = New String(Chr(0), lCMAXSKey2)
            ' szsKey receives the class string only because the call requires a buffer for it; its
            ' contents are not used.
            lRes = RegEnumKeyEx(lKey, lCKeys, szCkey, lCkey2, lNull, szsKey, lCMAXSKey2, FTime)
            ' The index advances even after a failure, which does no harm because a failure ends
            ' the loop.
            lCKeys = lCKeys + 1
            If lRes = ERROR_SUCCESS Then
                ' Trims the trailing NULs: a 12-character name in the 2000-character buffer comes
                ' back with lCkey2 = 12, so Left keeps exactly that name.
                x = Left(szCkey, lCkey2)
                ' Keeps names that begin with the eight-character prefix, but not those that begin
                ' with the longer 15-character excluded prefix.
                If Left(x, 8) = "CAMWorks" And Left(x, 15) <> "CAMWorks Solids" Then
                    'Eventually Key will become blank
                    r(w) = "software\ralbeto\camworks\" + x
                    t(w) = x
                    ' w advances only for a matching subkey, so r and t stay packed from slot 1.
                    w = w + 1
                End If
            End If
        Loop While lRes = ERROR_SUCCESS
        ' lKey is zeroed after closing so that ErrorTrap does not close the same handle again.
        RegCloseKey(lKey)
        lKey = 0

        w = 1
        v = 1
        z1 = 1
        ' Walks the collected paths until the first empty r slot. w indexes r and t, v indexes s
        ' and u (up to two slots per subkey), and z1 is the next free MPSVersion slot.
        Do While r(w) <> ""
            lRes = RegOpenKeyEx(HKEY_LOCAL_MACHINE, r(w), 0, KEY_READ, lKey)
            ' If a listed subkey fails to open, the routine returns at once: versions found so far
            ' stay recorded, and both editor paths stay "".
            If lRes <> ERROR_SUCCESS Then Exit Sub
            ' Two-call pattern: this call, with a null buffer, returns the byte count including
            ' the terminating NUL in lCMAXSKey2, and the next call reads into a string of that
            ' size; lCkey2 receives the value type.
            lRes = RegQueryValueExStr(lKey, "camworks", lNull, lCkey2, vbNullString, lCMAXSKey2)
            If lRes = ERROR_SUCCESS Then
                lngRet = New String(Chr(0), lCMAXSKey2)
                lRes = RegQueryValueExStr(lKey, "camworks", lNull, lCkey2, lngRet, lCMAXSKey2)
                'Trim the string
                Part1 = Left(lngRet, lCMAXSKey2 - 1)
                s(v) = Part1 & "machsim\mpseditor\mpseditor.exe"
                u(v) = Part1 & "machsim\mpseditor\MPS_XML_Help.pdf"
                objRef = CreateObject("Scripting.FileSystemObject")
                test = objRef.FileExists(s(v))
                ' Only installs with an existing editor are recorded, storing t(w) with both paths
                ' at the same z1; one subkey can be recorded twice if both values point to an
                ' existing editor.
                If test = True Then
                    MPSVersion(z1) = t(w)
                    MPSVersionPath(z1) = s(v)
                    MPSVersionHelpPath(z1) = u(v)
                    z1 = z1 + 1
                End If
                v = v + 1
            End If
            ' Repeats the lookup with the second value name, which can add a second entry for the
            ' same subkey.
            lRes = RegQueryValueExStr(lKey, "CWDataPath", lNull, lCkey2, vbNullString, lCMAXSKey2)
            If lRes = ERROR_SUCCESS Then
                lngRet = New String(Chr(0), lCMAXSKey2)
                lRes = RegQueryValueExStr(lKey, "CWDataPath", lNull, lCkey2, lngRet, lCMAXSKey2)
                'Trim the string
                Part1 = Left(lngRet, lCMAXSKey2 - 1)
                s(v) = Part1 & "machsim\mpseditor\mpseditor.exe"
                u(v) = Part1 & "machsim\mpseditor\MPS_XML_Help.pdf"
                objRef = CreateObject("Scripting.FileSystemObject")
                test = objRef.FileExists(s(v))
                If test = True Then
                    MPSVersion(z1) = t(w)
                    MPSVersionPath(z1) = s(v)
                    MPSVersionHelpPath(z1) = u(v)
                    z1 = z1 + 1
                End If
                v = v + 1
            End If
            ' Each subkey handle is closed and zeroed before the next one is opened.
            RegCloseKey(lKey)
            lKey = 0
            w = w + 1
        Loop
        RegCloseKey(lKey)

        ' editors.ini is consulted only when at least one editor was found.
        If MPSVersion(1) <> "" Then
            test = objRef.FileExists(My.Application.Info.DirectoryPath & "\editors.ini")
            If test = True Then
                Arraypath(2) = "None"
                Arraypath(4) = "None"
                Path = My.Application.Info.DirectoryPath & "\editors.ini"
                FileOpen(1, Path, OpenMode.Input)
                IniOpen = True
                Arraypath(1) = LineInput(1)
                Arraypath(2) = LineInput(1)
                Arraypath(3) = LineInput(1)
                Arraypath(4) = LineInput(1)
                FileClose(1)
                IniOpen = False
                w = 0
                If Arraypath(2) = "None" Then
                    MPSEditorPath = ""
                    MPSHelpPath = ""
                    Exit Sub
                End If
                For y = 1 To 100
                    If MPSVersion(y) <> "" Then
                        If MPSVersion(y) = Arraypath(2) Then
                            MPSEditorPath = Arraypath(4)
                            lCkey2 = Len(MPSEditorPath)
                            ' Strips 13 characters, the length of "mpseditor.exe":
                            ' "D:\x\mpseditor.exe" becomes "D:\x\", and the help file name is
                            ' appended to that. A line shorter than 13 characters gives Left a
                            ' negative length, which raises an error handled by ErrorTrap.
                            MPSHelpPath = Left(MPSEditorPath, lCkey2 - 13)
                            MPSHelpPath = MPSHelpPath & "MPS_XML_Help.pdf"
                            ' Each path is blanked if its file is missing, so callers can test for
                            ' "" instead of checking the file themselves.
                            test = objRef.FileExists(MPSEditorPath)
                            If test = False Then MPSEditorPath = ""
                            test = objRef.FileExists(MPSHelpPath)
                            If test = False Then MPSHelpPath = ""
                        End If
                    Else : Exit For
                    End If
                Next
            End If
        End If
        Exit Sub
ErrorTrap:
        Err.Clear()
        If IniOpen Then FileClose(1)
        If lKey <> 0 Then RegCloseKey(lKey)

    End Sub

    ''' <summary>
    ''' Does the same enumeration as RegistryQuery but looks for three executables in each install
    ''' folder and fills the EDM lists. Here v1 indexes r and t, z1 indexes s, u and v, and aa is
    ''' the next free EDMVersion slot.
    ''' </summary>
    Public Sub EDMRegistryQuery()
        Dim FTime As FILETIME 'a FILETIME struct to populate
        Dim lKey, lCKeys, lRes, lNull As Integer
        Dim x As Object
        Dim y As Integer
        Dim aa As Short
        Dim szsKey As String
        Dim szCkey As String
        Dim lCkey2 As Object  '<- this is critical, unless this
        Dim lCMAXSKey2 As Integer '  variable is declared as an object,
        '  your Clng operation will fail.
        Dim r() As String
        ReDim r(100)
        Dim s() As String
        ReDim s(100)
        Dim t() As String
        ReDim t(100)
        Dim u() As String
        ReDim u(100)
        Dim v() As String
        ReDim v(100)
        Dim lngRet As String
        Dim Part1 As String
        Dim v1 As Short
        Dim z1 As Short
        Dim IniOpen As Boolean
        Dim objRef As Object
        Dim test As Object
        Dim Arraypath() As String
        ReDim Arraypath(20)
        objRef = ""
        EDMEditorPath = ""
        EDMEditorSetupPath = ""
        EDMHelpPath = ""
        On Error GoTo ErrorTrap '<-on error recovery

        For y = 1 To 100
            r(y) = ""
            EDMVersion(y) = ""
            EDMVersionPath(y) = ""
            EDMVersionSetupPath(y) = ""
            EDMVersionHelpPath(y) = ""
            s(y) = ""
            u(y) = ""
            v(y) = ""
        Next

        'lets pass the necessary arguments to open a key handle to the defined key (item 1)
        lRes = RegOpenKeyEx(HKEY_LOCAL_MACHINE, "software\ralbeto\camworks", 0, KEY_READ, lKey)
        If lRes <> ERROR_SUCCESS Then Exit Sub

        'note that we always know how long szCkey needs to be in advance (just pass max string length)
        'note, also that we want to initialize the value of each BYREF var before passing just in case
        'setting the buffers to some known quantity
        v1 = 1
        Do
            lCkey2 = 2000
            lCMAXSKey2 = 2000
            szCkey = New String(Chr(0), lCkey2)
            szsKey = New String(Chr(0), lCMAXSKey2)
            lRes = RegEnumKeyEx(lKey, lCKeys, szCkey, lCkey2, lNull, szsKey, lCMAXSKey2, FTime)
            lCKeys = lCKeys + 1
            If lRes = ERROR_SUCCESS Then
                x = Left(szCkey, lCkey2)
                If Left(x, 8) = "CAMWorks" And Left(x, 15) <> "CAMWorks Solids" Then
                    'Eventually Key will become blank
                    r(v1) = "software\ralbeto\camworks\" + x
                    t(v1) = x
                    v1 = v1 + 1
                End If
            End If
        Loop While lRes = ERROR_SUCCESS
        RegCloseKey(lKey)
        lKey = 0

        v1 = 1
        z1 = 1
        aa = 1
        Do While r(v1) <> ""
            lRes = RegOpenKeyEx(HKEY_LOCAL_MACHINE, r(v1), 0, KEY_READ, lKey)
            If lRes <> ERROR_SUCCESS Then Exit Sub
            lRes = RegQueryValueExStr(lKey, "camworks", lNull, lCkey2, vbNullString, lCMAXSKey2)
            If lRes = ERROR_SUCCESS Then
                lngRet = New String(Chr(0), lCMAXSKey2)
                lRes = RegQueryValueExStr(lKey, "camworks", lNull, lCkey2, lngRet, lCMAXSKey2)
                'Trim the string
                Part1 = Left(lngRet, lCMAXSKey2 - 1)
                s(z1) = Part1 & "EDM\Posts\CWEdmEditPost.exe"
                u(z1) = Part1 & "EDM\Posts\CWEdmMachinesSetup.exe"
                ' This third executable's path is the one stored in EDMVersionHelpPath.
                v(z1) = Part1 & "EDM\Posts\CamWorksMachinesSetup.exe"
                objRef = CreateObject("Scripting.FileSystemObject")
                test = objRef.FileExists(s(z1))
                If test = True Then
                    EDMVersion(aa) = t(v1)
                    EDMVersionPath(aa) = s(z1)
                    EDMVersionSetupPath(aa) = u(z1)
                    EDMVersionHelpPath(aa) = v(z1)
                    aa = aa + 1
                End If
                z1 = z1 + 1
            End If
            lRes = RegQueryValueExStr(lKey, "CWDataPath", lNull, lCkey2, vbNullString, lCMAXSKey2)
            If lRes = ERROR_SUCCESS Then
                lngRet = New String(Chr(0), lCMAXSKey2)
                lRes = RegQueryValueExStr(lKey, "CWDataPath", lNull, lCkey2, lngRet, lCMAXSKey2)
                'Trim the string
                Part1 = Left(lngRet, lCMAXSKey2 - 1)
                s(z1) = Part1 & "EDM\Posts\CWEdmEditPost.exe"
                u(z1) = Part1 & "EDM\Posts\CWEdmMachinesSetup.exe"
                v(z1) = Part1 & "EDM\Posts\CamWorksMachinesSetup.exe"
                objRef = CreateObject("Scripting.FileSystemObject")
                test = objRef.FileExists(s(z1))
                If test = True Then
                    EDMVersion(aa) = t(v1)
                    EDMVersionPath(aa) = s(z1)
                    EDMVersionSetupPath(aa) = u(z1)
                    EDMVersionHelpPath(aa) = v(z1)
                    aa = aa + 1
                End If
                z1 = z1 + 1
            End If
            RegCloseKey(lKey)
            lKey = 0
            v1 = v1 + 1
        Loop
        RegCloseKey(lKey)

        If EDMVersion(1) <> "" Then
            test = objRef.FileExists(My.Application.Info.DirectoryPath & "\editors.ini")
            If test = True Then
                Arraypath(6) = "None"
                Arraypath(8) = "None"
                Path = My.Application.Info.DirectoryPath & "\editors.ini"
                FileOpen(1, Path, OpenMode.Input)
                IniOpen = True
                Arraypath(1) = LineInput(1)
                Arraypath(2) = LineInput(1)
                Arraypath(3) = LineInput(1)
                Arraypath(4) = LineInput(1)
                Arraypath(5) = LineInput(1)
                Arraypath(6) = LineInput(1)
                Arraypath(7) = LineInput(1)
                Arraypath(8) = LineInput(1)
                FileClose(1)
                IniOpen = False
                v1 = 0
                If Arraypath(6) = "None" Then
                    EDMEditorPath = ""
                    EDMEditorSetupPath = ""
                    EDMHelpPath = ""
                    Exit Sub
                End If
                For y = 1 To 100
                    If EDMVersion(y) <> "" Then
                        If EDMVersion(y) = Arraypath(6) Then
                            EDMEditorPath = Arraypath(8)
                            lCkey2 = Len(EDMEditorPath)
                            ' "\CWEdmEditPost.exe" is 18 characters. For "C:\P\CWEdmEditPost.exe"
                            ' (22 characters), Left 4 gives "C:\P", hence the leading backslash on
                            ' the setup name, and Left 5 below gives "C:\P\" for the help file.
                            EDMEditorSetupPath = Left(EDMEditorPath, lCkey2 - 18)
                            EDMEditorSetupPath = EDMEditorSetupPath & "\CWEdmMachinesSetup.exe"
                            EDMHelpPath = Left(EDMEditorPath, lCkey2 - 17)
                            EDMHelpPath = EDMHelpPath & "CWEdmPostEditor.chm"
                            test = objRef.FileExists(EDMEditorPath)
                            If test = False Then EDMEditorPath = ""
                            test = objRef.FileExists(EDMEditorSetupPath)
                            If test = False Then EDMEditorSetupPath = ""
                            test = objRef.FileExists(EDMHelpPath)
                            If test = False Then EDMHelpPath = ""
                        End If
                    Else : Exit For
                    End If
                Next
            End If
        End If
        Exit Sub
ErrorTrap:
        Err.Clear()
        If IniOpen Then FileClose(1)
        If lKey <> 0 Then RegCloseKey(lKey)

    End Sub

    ''' <summary>
    ''' Reads the default value of a file-type open command under HKEY_CLASSES_ROOT and keeps its
    ''' text up to and including the first ".exe" as AdobePath; AdobePath stays "" if the key or
    ''' value is missing.
    ''' </summary>
    Public Sub AdobeRegistryQuery()
        Dim lngRes, lngKeyHandle, lngCurrentKeyHandle As Integer
        Dim x, y As Object
        Dim lngType As Object
        Dim lngRet, Part1 As String
        On Error GoTo ErrorTrap '<-on error recovery
        Dim lngRes1 As Integer
        lngType = 0
        AdobePath = ""
        lngRes1 = RegOpenKeyEx(HKEY_CLASSES_ROOT, "acrobat\shell\open\command\", 0, KEY_READ, lngKeyHandle)
        If lngRes1 <> ERROR_SUCCESS Then
            AdobePath = ""
            Exit Sub
        End If
        ' The empty value name selects the key's default value; lngRes starts at 0 and receives
        ' the byte count needed for the second call.
        lngRes1 = RegQueryValueExStr(lngKeyHandle, "", lngCurrentKeyHandle, lngType, vbNullString, lngRes)
        If lngRes1 = ERROR_SUCCESS Then
            lngRet = New String(Chr(0), lngRes)
            lngRes1 = RegQueryValueExStr(lngKeyHandle, "", lngCurrentKeyHandle, lngType, lngRet, lngRes)
            'Trim the string
            Part1 = Left(lngRet, lngRes - 9)
            y = 1
            ' The search ignores case. For Part1 = "C:\v\r.exe /x", InStr returns 7, y becomes 10,
            ' and Left keeps "C:\v\r.exe"; with no match y stays 0 and AdobePath becomes "".
            y = InStr(y, Part1, ".exe", CompareMethod.Text)
            x = y
            If y > 0 Then y = y + 3
            AdobePath = Left(Part1, y)
        Else
        End If
        RegCloseKey(lngKeyHandle)
        Exit Sub
ErrorTrap:
        Err.Clear()
    End Sub

    ''' <summary>
    ''' Sets PostLicenseSupport to 1 only when the per-user value PostLicense reads as 1; a missing
    ''' key or value, or any error, leaves it at 0.
    ''' </summary>
    Public Sub PostLicenseRegistryQuery()
        Dim lngRes, lngKeyHandle, lngCurrentKeyHandle, lngSize As Integer
        Dim lngReturnCode As Integer
        Dim x As Object
        Dim lngType As Object
        On Error GoTo ErrorTrap '<-on error recovery
        x = 0
        lngType = ""
        Dim IngValue As Short
        IngValue = 0
        PostLicenseSupport = 0
        lngReturnCode = RegOpenKeyEx(HKEY_CURRENT_USER, "Software\Ralbeto\CYDAREL\", 0, KEY_READ, lngKeyHandle)
        If lngReturnCode <> ERROR_SUCCESS Then
            RegCloseKey(lngKeyHandle)
            Exit Sub
        End If
        ' The first call only checks that the value exists; the second reads up to four bytes, one
        ' 32-bit value, into lngRes, and x receives the type.
        lngReturnCode = RegQueryValueEx(lngKeyHandle, "PostLicense", lngCurrentKeyHandle, lngType, 0, lngSize)
        If lngReturnCode = ERROR_SUCCESS Then
            lngReturnCode = RegQueryValueEx(lngKeyHandle, "PostLicense", 0, x, lngRes, 4)
            If lngRes = 1 Then PostLicenseSupport = 1
        Else
        End If
        RegCloseKey(lngKeyHandle)
        Exit Sub
ErrorTrap:
        Err.Clear()
    End Sub

    ''' <summary>
    ''' Reads postinfo in the program folder, which the launcher (or another configurator) writes
    ''' before it starts a configurator: the template marker (NO_TEMPLATE or EXTERNAL_TEMPLATE),
    ''' the source file and its drive, into Template, Control and Direct. The configurators' starts
    ''' call it before frmPostConfig is created, so its Load opens the source.
    ''' </summary>
    Public Sub GetTemplates()
        ' Default drive from the program folder: "C:\App" gives "C:". It holds only until the
        ' third line of postinfo is read. After an error, fields already read keep their new
        ' values and the rest keep their earlier ones.
        Direct = Left(My.Application.Info.DirectoryPath, 2)
        On Error GoTo FileError
        FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Input)
        Template = LineInput(1)
        Control = LineInput(1)
        Direct = LineInput(1)
        FileClose(1)
        Exit Sub
FileError:
        MsgBox("File Error", MsgBoxStyle.Exclamation, "Editor")
        FileClose(1)
    End Sub

End Module
