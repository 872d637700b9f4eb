' Declares the COM interop types used to automate the Access application: enums that carry
' argument values, and dispatch interfaces for the application object and its DoCmd object. Every
' member is called late-bound through IDispatch by its DispId, so the DispIds and the parameter
' order must match what Access expects. A caller creates an Application, opens a database with
' OpenCurrentDatabase, then runs report and output actions through the DoCmd property.
Imports System.Runtime.InteropServices

Namespace Access
    ''' <summary>
    ''' These values cross to the COM side as plain integers, so each number must stay as written;
    ''' renumbering would pick a different view.
    ''' </summary>
    Public Enum AcView
        acViewNormal = 0
        acViewDesign = 1
        acViewPreview = 2
        acViewPivotTable = 3
        acViewPivotChart = 4
    End Enum

    Public Enum AcWindowMode
        acWindowNormal = 0
        acHidden = 1
        acIcon = 2
        acDialog = 3
    End Enum

    Public Enum AcQuitOption
        acQuitPrompt = 0
        acQuitSaveAll = 1
        acQuitSaveNone = 2
    End Enum

    ''' <summary>
    ''' The numbers skip 4 and 8, so each value is given explicitly rather than left sequential.
    ''' </summary>
    Public Enum AcOutputObjectType
        acOutputTable = 0
        acOutputQuery = 1
        acOutputForm = 2
        acOutputReport = 3
        acOutputModule = 5
        acOutputDataAccessPage = 6
        acOutputServerView = 7
        acOutputStoredProcedure = 9
        acOutputFunction = 10
    End Enum

    ''' <summary>
    ''' InterfaceIsIDispatch means each call goes through IDispatch.Invoke by DispId, not through a
    ''' vtable slot.
    ''' </summary>
    <ComImport(), Guid("68CCE6C0-6129-101B-AF4E-00AA003F0F07"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
    Public Interface _Application
        <DispId(2016)> _
        Sub Quit(<[In]()> Optional ByVal [Option] As AcQuitOption = AcQuitOption.acQuitSaveAll)
        <DispId(2025)> _
        ReadOnly Property DoCmd() As DoCmd
        <DispId(2148)> _
        Property Visible() As Boolean
        ''' <summary>
        ''' Exclusive defaults to False, and both strings are marshaled as BSTR.
        ''' </summary>
        <DispId(2382)> _
        Sub OpenCurrentDatabase(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal filepath As String, <[In]()> Optional ByVal Exclusive As Boolean = False, <[In](), MarshalAs(UnmanagedType.BStr)> Optional ByVal bstrPassword As String = "")
    End Interface

    ''' <summary>
    ''' The type the code creates with New, declared as an interop assembly declares it: CoClass names the
    ''' class that New makes (the stand-in in stubs/Access).
    ''' </summary>
    <ComImport(), Guid("68CCE6C0-6129-101B-AF4E-00AA003F0F07"), CoClass(GetType(ApplicationClass))> _
    Public Interface Application
        Inherits _Application
    End Interface

    ''' <summary>
    ''' Each Object parameter marked UnmanagedType.Struct is passed as a VARIANT.
    ''' </summary>
    <ComImport(), Guid("C547E760-9658-101B-81EE-00AA004750E2"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
    Public Interface DoCmd
        <DispId(2391)> _
        Sub OpenReport(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal ReportName As Object, <[In]()> Optional ByVal View As AcView = AcView.acViewNormal, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal FilterName As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal WhereCondition As Object = Nothing, <[In]()> Optional ByVal WindowMode As AcWindowMode = AcWindowMode.acWindowNormal, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal OpenArgs As Object = Nothing)
        ''' <summary>
        ''' ObjectType is the only required argument, and every other argument defaults to Nothing.
        ''' </summary>
        <DispId(5411)> _
        Sub OutputTo(<[In]()> ByVal ObjectType As AcOutputObjectType, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal ObjectName As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal OutputFormat As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal OutputFile As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal AutoStart As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal TemplateFile As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal Encoding As Object = Nothing)
        <DispId(1016)> _
        Sub Minimize()
    End Interface
End Namespace
