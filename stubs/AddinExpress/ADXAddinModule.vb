' Plain stand-in for the Add-in Express framework: the add-in module base class, the Excel events
' component, the ribbon enums and event signatures, with only the members PribeNor uses.
Imports System.ComponentModel

''' <summary>Base of an add-in module. The host calls OnConnection with its Application object.</summary>
Public Class ADXAddinModule
    Inherits Component
    Implements Extensibility.IDTExtensibility2

    Private Shared _current As ADXAddinModule
    Private _host As Object

    Public Property AddinName As String
    Public Property SupportedApps As ADXOfficeHostApp

    ''' <summary>The Application object the host passed to OnConnection.</summary>
    Public ReadOnly Property HostApplication As Object
        Get
            Return _host
        End Get
    End Property

    ''' <summary>The module the host connected last.</summary>
    Public Shared ReadOnly Property CurrentInstance As ADXAddinModule
        Get
            Return _current
        End Get
    End Property

    Public Sub OnConnection(Application As Object, ConnectMode As Extensibility.ext_ConnectMode, AddInInst As Object, ByRef custom As Array) Implements Extensibility.IDTExtensibility2.OnConnection
        _host = Application
        _current = Me
    End Sub

    Public Sub OnDisconnection(RemoveMode As Extensibility.ext_DisconnectMode, ByRef custom As Array) Implements Extensibility.IDTExtensibility2.OnDisconnection
        _host = Nothing
        If _current Is Me Then _current = Nothing
    End Sub

    Public Sub OnAddInsUpdate(ByRef custom As Array) Implements Extensibility.IDTExtensibility2.OnAddInsUpdate
    End Sub

    Public Sub OnStartupComplete(ByRef custom As Array) Implements Extensibility.IDTExtensibility2.OnStartupComplete
    End Sub

    Public Sub OnBeginShutdown(ByRef custom As Array) Implements Extensibility.IDTExtensibility2.OnBeginShutdown
    End Sub
End Class

Public Delegate Sub ADXHostEvent_EventHandler(sender As Object, hostObj As Object)

''' <summary>Excel application events; the host raises them through PerformEvent.</summary>
Public Class ADXExcelAppEvents
    Inherits Component

    Public Event NewWorkbook As ADXHostEvent_EventHandler
    Public Event WorkbookOpen As ADXHostEvent_EventHandler
    Public Event SheetActivate As ADXHostEvent_EventHandler

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub

    ''' <summary>Raises the event of that name ("NewWorkbook", "WorkbookOpen", "SheetActivate").</summary>
    Public Sub PerformEvent(name As String, hostObj As Object)
        Select Case name
            Case "NewWorkbook" : RaiseEvent NewWorkbook(Me, hostObj)
            Case "WorkbookOpen" : RaiseEvent WorkbookOpen(Me, hostObj)
            Case "SheetActivate" : RaiseEvent SheetActivate(Me, hostObj)
            Case Else : Throw New ArgumentException("No Excel event " & name)
        End Select
    End Sub
End Class

Public Enum ADXOfficeHostApp
    ohaExcel = 1
End Enum

<Flags>
Public Enum ADXRibbons
    adxrbNoTabs = 0
    adxrbRibbonBuilder = 1
    msrExcelWorkbook = 524288
    adxrbExcelWorkbook = msrExcelWorkbook
End Enum

Public Enum ADXRibbonXControlSize
    Large = 1
    ADXRibbonXControlSizeLarge = Large
    adxrcBig = Large
End Enum

Public Enum ADXRibbonXItemSize
    Large = 1
    ADXRibbonXItemSizeLarge = Large
    adxLarge = Large
End Enum
