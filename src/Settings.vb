    ' Wraps late-bound WScript.Shell calls to read, test, write and delete registry entries,
    ' creating a new shell object on each call.
    Imports VB = Microsoft.VisualBasic
Friend Module Settings


    Public Function RegKeyRead(ByVal i_RegKey As String) As String

        ' A failed read leaves the result as Nothing rather than raising.
        On Error Resume Next
        With CreateObject("WScript.Shell")
            RegKeyRead = .RegRead(i_RegKey)
        End With

    End Function

    Public Function RegKeyExists(ByVal i_RegKey As String) As Boolean

        ' Any RegRead error, not only an absent entry, yields False.
        On Error GoTo RegKeyFailed

        With CreateObject("WScript.Shell")
            Call .RegRead(i_RegKey)
        End With

        RegKeyExists = True
        Exit Function

RegKeyFailed:
        RegKeyExists = False

    End Function

    Public Sub RegKeySave(ByVal i_RegKey As String, ByVal i_Value As String, Optional ByVal i_Type As String = "REG_SZ")

        ' With no error handler here, write failures reach the caller.
        With CreateObject("WScript.Shell")
            Call .RegWrite(i_RegKey, i_Value, i_Type)
        End With

    End Sub


    Public Function RegKeyDelete(ByVal i_RegKey As String) As Boolean

        ' Any RegDelete error yields False instead of raising.
        On Error GoTo RegKeyFailed

        With CreateObject("WScript.Shell")
            Call .RegDelete(i_RegKey)
        End With

        RegKeyDelete = True
        Exit Function

RegKeyFailed:
        RegKeyDelete = False

    End Function

End Module
