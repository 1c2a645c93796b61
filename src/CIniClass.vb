''' <summary>
''' Reads and writes INI settings through the ANSI Win32 private-profile functions, always against
''' the file named by the shared Path field, which must be set before any call. Read methods turn
''' missing keys into defaults, and WriteINI formats the entry before passing it to the Windows
''' write call.
''' </summary>
Public Module CIniClass
    Private Declare Ansi Function GetPrivateProfileStringKey Lib "kernel32" Alias "GetPrivateProfileStringA" (
    <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)>
    ByVal lpApplicationName As String,
    ByVal lpKeyName As String,
    ByVal lpDefault As String,
    ByVal lpReturnedString As String,
    ByVal nSize As Integer,
    ByVal lpFileName As String
    ) As Integer

    Private Declare Ansi Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (
    ByVal lpApplicationName As String,
    ByVal lpKeyName As String,
    ByVal lpString As String,
    ByVal lpFileName As String
    ) As Integer

    Private Declare Ansi Function GetPrivateProfileInt Lib "kernel32.dll" Alias "GetPrivateProfileIntA" (
    <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)>
    ByVal lpApplicationName As String,
    ByVal lpKeyName As String,
    ByVal nDefault As Integer,
    ByVal lpFileName As String
    ) As Integer

    Private Declare Ansi Function FlushPrivateProfileString Lib "kernel32.dll" Alias "WritePrivateProfileStringA" (
    ByVal lpApplicationName As Integer,
    ByVal lpKeyName As Integer,
    ByVal lpString As Integer,
    ByVal lpFileName As String
    ) As Integer


    Public Path As String

    Public Function ReadString(ByVal Seccion As String, Llave As String) As String
        Dim Rs As Long
        ' The 256-character buffer caps returned values; the API returns the count copied, so Left
        ' trims the space padding, e.g. "abc" gives Rs = 3 and "abc". A missing key returns "".
        Dim Result As String = Space(256)
        Rs = GetPrivateProfileStringKey(Seccion,
        Llave, "", Result, Len(Result), Path)
        ReadString = Left(Result, Rs)
    End Function

    Public Sub WriteINI(ByVal Seccion As String, Llave As String, Valor As String)
        ' These two all-minus-one lists are never written, so the existing entry stays untouched.
        If Valor <> "-1,-1,-1,-1" AndAlso Valor <> "-1,-1,-1,-1,-1,-1,-1" Then
            Valor = " " & Valor
            ' The tab and leading space lay the line out as key, tab, "=", space, value.
            Llave = Llave & vbTab
            WritePrivateProfileString(Seccion, Llave, Valor, Path)
        End If
    End Sub

    Public Function ReadInteger(ByVal Section As String, ByVal Key As String) As Integer
        ' A missing or non-numeric key yields 0.
        ReadInteger = GetPrivateProfileInt(Section, Key, 0, Path)
    End Function

    Public Function GetBoolean(ByVal Section As String, ByVal Key As String, ByVal [Default] As Boolean) As Boolean
        ' Only a stored value of exactly 1 is True, so 2 gives False; a missing key falls back to
        ' Default.
        Return GetPrivateProfileInt(Section, Key, If([Default], 1, 0), Path) = 1
    End Function

End Module
