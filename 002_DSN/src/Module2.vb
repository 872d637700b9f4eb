' Registers and removes ODBC system data sources for a Microsoft Access database through the ODBC
' installer library. Each public routine builds a null-terminated driver name and a null-separated
' list of key=value attributes, passes them to SQLConfigDataSource with a request code, and shows
' a message box when the result is not 1.
Option Explicit On

Module Module2

    ' Wide strings: Mono passes a Declare's String only up to its first null, and the attribute list is null-separated
    Declare Unicode Function SQLConfigDataSource Lib "ODBCCP32.DLL" Alias "SQLConfigDataSourceW" _
     (ByVal hwndParent As Integer, _
       ByVal fRequest As Short, _
       <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal lpszDriver As String, _
       <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal lpszAttributes As String) As Integer


    ' When fRequest equals the following:
    Public Const ODBC_ADD_DSN As Short = 1 'Add data source 
    ''' <summary>
    ''' Typed Short, so when Build_SystemDSN passes it, the call binds to the Unicode declaration,
    ''' whose fRequest is Short.
    ''' </summary>
    Public Const ODBC_ADD_SYS_DSN As Short = 4 'Add system data source 
    Public Const ODBC_CONFIG_SYS_DSN As Long = 5 'Configure (edit) system data source 
    Public Const ODBC_REMOVE_SYS_DSN As Long = 6 'Remove system data source 



    Declare Function SQLCreateDataSource Lib "ODBCCP32.DLL" _
   (ByVal hwndParent As Integer, _
     ByVal lpszDSN As String) As Integer


    ''' <summary>
    ''' Having no charset modifier, this declaration marshals its strings as ANSI.
    ''' </summary>
    Private Declare Function SQLConfigDataSource Lib "ODBCCP32.DLL" _
    (ByVal hwndParent As Integer, _
      ByVal fRequest As Integer, _
      ByVal lpszDriver As String, _
      ByVal lpszAttributes As String) As Integer


    Public Function Build_SystemDSN(ByVal DSN_NAME As String, ByVal Db_Path As String)
        Dim strDriver As String
        Dim lngReturn As Integer
        Dim strAttributes As String

        strDriver = "Microsoft Access Driver (*.MDB)" & vbNullChar

        strAttributes = "DSN=" & DSN_NAME & vbNullChar

        ' With DSN "Sales" and path "C:\d.mdb" the list becomes "DSN=Sales\0DBQ=C:\d.mdb\0"; the
        ' marshaler's own terminator then ends it with two nulls.
        strAttributes = strAttributes & "DBQ=" & Db_Path & vbNullChar


        lngReturn = SQLConfigDataSource(0, ODBC_ADD_SYS_DSN, strDriver, strAttributes)

        ' The installer returns 1 on success and 0 on failure.
        If lngReturn <> 1 Then
            MsgBox("DSN Creation Failed")
        End If


    End Function
    Public Function Delete_SystemDSN(ByVal DSN_NAME As String, ByVal Db_Path As String)
        Dim strDriver As String
        Dim lngReturn As Integer
        Dim strAttributes As String

        strDriver = "Microsoft Access Driver (*.MDB)" & vbNullChar

        strAttributes = "DSN=" & DSN_NAME & vbNullChar

        strAttributes = strAttributes & "Uid=Admin" & vbNullChar & "pwd=" & vbNullChar

        ' DBQ points at example.mdb in the executable's folder, e.g. "C:\App\example.mdb".
        strAttributes = strAttributes & "DBQ=" & System.Windows.Forms.Application.StartupPath & "\example.mdb" & vbNullChar

        lngReturn = SQLConfigDataSource(0, ODBC_REMOVE_SYS_DSN, strDriver, strAttributes)

        If lngReturn <> 1 Then
            MsgBox("DSN Creation Failed")
        End If


    End Function

End Module
