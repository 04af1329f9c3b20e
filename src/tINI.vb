''' <summary>
''' Reads and writes typed values in an INI-format file through the Windows private-profile
''' functions, using the path given to the constructor. Integers and booleans are stored as decimal
''' text and read back with GetPrivateProfileInt, so booleans are written as 1 or 0. Every write
''' ends with a flush, so the data reaches disk before the call returns.
''' </summary>
Public Class tINI
    Private Declare Unicode Function GetPrivateProfileStringW Lib "kernel32.dll" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As System.Text.StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Unicode Function WritePrivateProfileStringW Lib "kernel32.dll" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Private Declare Unicode Function GetPrivateProfileInt Lib "kernel32.dll" Alias "GetPrivateProfileIntW" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal nDefault As Integer, ByVal lpFileName As String) As Integer
    Private Declare Unicode Function FlushPrivateProfileStringW Lib "kernel32.dll" Alias "WritePrivateProfileStringW" (ByVal lpApplicationName As Integer, ByVal lpKeyName As Integer, ByVal lpString As Integer, ByVal lpFileName As String) As Integer
    Private strFilename As String
    Private m_fileName As String
    ''' <summary>
    ''' When w is True, a fixed-name file beside the executable is overwritten with one line of
    ''' UTF-16 text. FileName is only stored, for the later reads and writes.
    ''' </summary>
    Public Sub New(ByVal FileName As String, ByVal w As Boolean)
        m_fileName = FileName
        Dim StreamW As System.IO.StreamWriter
        Dim Encode As New System.Text.UnicodeEncoding
        If w = True Then
            StreamW = New System.IO.StreamWriter(Application.StartupPath & "\telbeZa_Calendar.tconfig", False, Encode)
            StreamW.Write("Tập tin cấu hình của Contoso Apps - Copyright © Jane Doe - www.contoso-apps.example")
            StreamW.Close()
        End If
    End Sub

    Public ReadOnly Property FileName() As String
        Get
            Return m_fileName
        End Get
    End Property

    Public Function GetString(ByVal Section As String, ByVal Key As String, ByVal [Default] As String) As String
        Dim RetVal As Integer
        ' The 256-character buffer holds at most 255 characters plus the terminator, so a longer
        ' value comes back cut short.
        Dim sb As New System.Text.StringBuilder(256)
        RetVal = GetPrivateProfileStringW(Section, Key, [Default], sb, sb.Capacity, m_fileName)
        ' RetVal is the number of characters copied, not counting the terminator, so Left$ trims
        ' to it. A count of zero, as for an empty value, gives an empty string.
        If RetVal > 0 Then
            Return Left$(sb.ToString, RetVal)
        Else
            Return ""
        End If
    End Function

    Public Function GetInteger(ByVal Section As String, ByVal Key As String, ByVal [Default] As Integer) As Integer
        Return GetPrivateProfileInt(Section, Key, [Default], m_fileName)
    End Function

    Public Function GetBoolean(ByVal Section As String, ByVal Key As String, ByVal [Default] As Boolean) As Boolean
        ' CInt(True) is -1, so a True default comes back as -1 and is tested against zero like a
        ' stored number. For example, a stored 1 or -1 gives True, and 0 gives False.
        Return GetPrivateProfileInt(Section, Key, CInt([Default]), m_fileName) <> 0
    End Function

    Public Sub WriteString(ByVal Section As String, ByVal Key As String, ByVal Value As String)
        WritePrivateProfileStringW(Section, Key, Value, m_fileName)
        Flush()
    End Sub

    Public Sub WriteInteger(ByVal Section As String, ByVal Key As String, ByVal Value As Integer)
        WriteString(Section, Key, CStr(Value))
        Flush()
    End Sub

    Public Sub WriteBoolean(ByVal Section As String, ByVal Key As String, ByVal Value As Boolean)
        ' Writing 1 instead of CStr(Value) keeps the value numeric. The text "True" would read
        ' back as 0 through GetPrivateProfileInt, which would turn it into False.
        WriteString(Section, Key, CStr(If(Value, 1, 0)))
        Flush()
    End Sub

    Private Sub Flush()
        ' Passing zero for the section, key and value sends null pointers, which makes Windows
        ' write its cached copy of the file to disk.
        FlushPrivateProfileStringW(0, 0, 0, m_fileName)
    End Sub

End Class
