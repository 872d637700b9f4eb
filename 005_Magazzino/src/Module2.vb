' Registers and removes system ODBC data sources for an Access .accdb database through the ODBC
' installer DLL. Each function builds a null-separated attribute string and passes it to
' SQLConfigDataSource with the driver name. When the call does not return 1, it shows a message
' box.
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Module Module2

    ' Constants required by the ODBC functions
    Public Const ODBC_ADD_DSN As Short = 1                  ' Add data base
    Public Const ODBC_ADD_SYS_DSN As Short = 4 ' Add a new system data source
    Public Const ODBC_CONFIG_SYS_DSN As Long = 5 ' Configure (edit) a system data source
    Public Const ODBC_REMOVE_SYS_DSN As Long = 6  ' Remove a system data source

    'API declaration for creating system DSN

    Public Declare Function SQLConfigDataSource Lib "ODBCCP32.DLL" (ByVal hwndParent As Integer, ByVal fRequest As Short,
   <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpszDriver As String,
 <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpszAttributes As String) As Integer

    ''' <summary>
    ''' Opens the ODBC data source dialog for lpszDSN under the given parent window handle.
    ''' </summary>
    Public Declare Function SQLCreateDataSource Lib "ODBCCP32.DLL" (ByVal hwndParent As Integer,
 <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpszDSN As String) As Integer

    ''' <summary>
    ''' This private overload takes fRequest as Integer, alongside the public Short one. VB chooses
    ''' between them at each call by the argument type.
    ''' </summary>
    Private Declare Function SQLConfigDataSource Lib "ODBCCP32.DLL" (ByVal hwndParent As Integer, ByVal fRequest As Integer, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpszDriver As String, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpszAttributes As String) As Integer


    ''' <summary>
    ''' Has no declared return type and no explicit return value, so callers learn the outcome only
    ''' from the message box.
    ''' </summary>
    Function Build_SystemDSN(ByVal DSN_NAME As String, ByVal Db_Path As String)


        Dim SSQLDriver As String
        Dim nRet As Integer
        Dim SAttributes As String

        ' The attribute list must end in two nulls: the trailing Chr(0) plus the terminator added
        ' when the string is marshalled.
        SSQLDriver = "Microsoft Access Driver (*.accdb)" & Chr(0)
        ' For example, DSN_NAME Magazzino1 and a path of D:\Dati\m.accdb give "DSN=Magazzino1", a
        ' null, "DBQ=D:\Dati\m.accdb" and a null.
        SAttributes = "DSN=" & DSN_NAME & Chr(0) & "DBQ=" & Db_Path & Chr(0)

        nRet = SQLConfigDataSource(0, ODBC_ADD_SYS_DSN, SSQLDriver, SAttributes)
        If nRet <> 1 Then
            MsgBox("DSN Creation Failed")

        End If
    End Function


    Function Delete_SystemDSN(ByVal DSN_NAME As String, ByVal Db_Path As String)

        Dim SSQLDriver As String
        Dim nRet As Integer
        Dim SAttributes As String

        SSQLDriver = "Microsoft Access Driver (*.accdb)" & Chr(0)
        SAttributes = "DSN=" & DSN_NAME & Chr(0)
        SAttributes = SAttributes & "Uid=Admin" & Chr(0) & "pwd=" & Chr(0)
        ' DBQ points at example.accdb in the application folder. The removal request identifies
        ' the source by its DSN= name.
        SAttributes = SAttributes & "DBQ=" & System.Windows.Forms.Application.StartupPath & "\example.accdb" & Chr(0)

        nRet = SQLConfigDataSource(0, ODBC_REMOVE_SYS_DSN, SSQLDriver, SAttributes)
        If nRet <> 1 Then
            MsgBox("DSN Creation Failed")

        End If
    End Function

End Module
