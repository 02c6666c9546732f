' Stand-in for the Windows Script Host's "WScript.Shell" COM object, which Mono does not have:
' CreateObject("WScript.Shell") in Settings.vb makes this class through its ProgId. Only the three
' registry members that Settings.vb calls, for values named HKEY_CURRENT_USER\Key\...\Value, handed
' on to Microsoft.Win32.Registry (which Mono keeps on disk).
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

<ComVisible(True), ProgId("WScript.Shell")>
Public Class WScriptShell
    Private Const Root As String = "HKEY_CURRENT_USER\"

    ''' <summary>The value's data; a value that is not there raises an error.</summary>
    Public Function RegRead(name As String) As Object
        RegRead = Registry.GetValue(KeyName(name), ValueName(name), Nothing)
        If RegRead Is Nothing Then Throw New ArgumentException("No registry value " & name)
    End Function

    ''' <summary>Writes the value as text (REG_SZ, the only type the program writes).</summary>
    Public Sub RegWrite(name As String, value As Object, Optional type As String = "REG_SZ")
        Registry.SetValue(KeyName(name), ValueName(name), CStr(value), RegistryValueKind.String)
    End Sub

    ''' <summary>Deletes the value; a value that is not there raises an error.</summary>
    Public Sub RegDelete(name As String)
        Dim path As String = KeyName(name)
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(path.Substring(Root.Length), True)
            If key Is Nothing Then Throw New ArgumentException("No registry key " & path)
            key.DeleteValue(ValueName(name))
        End Using
    End Sub

    Private Shared Function KeyName(name As String) As String
        If Not name.StartsWith(Root, StringComparison.OrdinalIgnoreCase) Then Throw New ArgumentException("Not under " & Root & ": " & name)
        Return name.Substring(0, name.LastIndexOf("\"c))
    End Function

    Private Shared Function ValueName(name As String) As String
        Return name.Substring(name.LastIndexOf("\"c) + 1)
    End Function
End Class
