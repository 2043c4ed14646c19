' Plain stand-in for the Add-in Express framework: the ribbon controls. They keep what the designer
' code sets (captions, ids, child controls ...) and the host raises their events through the
' Perform* members, as a click in Excel's ribbon would.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

''' <summary>What a ribbon event passes as its control.</summary>
Public Interface IRibbonControl
End Interface

Public Delegate Sub ADXRibbonOnAction_EventHandler(sender As Object, control As IRibbonControl, pressed As Boolean)
Public Delegate Sub ADXRibbonOnChange_EventHandler(sender As Object, control As IRibbonControl, text As String)

''' <summary>What every ribbon control of the designer code holds.</summary>
Public MustInherit Class ADXRibbonControl
    Inherits Component
    Implements IRibbonControl

    Protected Sub New(container As IContainer)
        container.Add(Me)
    End Sub

    Public Property Id As String
    Public Property Caption As String = ""
    Public Property Ribbons As ADXRibbons
    Public Property Description As String
    Public Property ScreenTip As String
    Public Property SuperTip As String
    Public Property ImageList As ImageList
    Public Property Image As Integer = -1
    Public Property ImageTransparentColor As Color
    Public Property Size As ADXRibbonXControlSize
    Public Property Visible As Boolean = True
End Class

Public Class ADXRibbonTab
    Inherits ADXRibbonControl
    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub
    Public ReadOnly Property Controls As New List(Of ADXRibbonControl)
End Class

Public Class ADXRibbonGroup
    Inherits ADXRibbonControl
    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub
    Public ReadOnly Property Controls As New List(Of ADXRibbonControl)
End Class

Public Class ADXRibbonMenu
    Inherits ADXRibbonControl
    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub
    Public ReadOnly Property Controls As New List(Of ADXRibbonControl)
    Public Property ItemSize As ADXRibbonXItemSize
    Public Property Dynamic As Boolean
End Class

Public Class ADXRibbonButton
    Inherits ADXRibbonControl
    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub
    Public Event OnClick As ADXRibbonOnAction_EventHandler

    Public Sub PerformClick()
        RaiseEvent OnClick(Me, Me, False)
    End Sub
End Class

Public Class ADXRibbonCheckBox
    Inherits ADXRibbonControl
    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub
    Public Property Pressed As Boolean
    Public Event OnClick As ADXRibbonOnAction_EventHandler

    ''' <summary>A click toggles the box, then raises OnClick with the new state.</summary>
    Public Sub PerformClick()
        Pressed = Not Pressed
        RaiseEvent OnClick(Me, Me, Pressed)
    End Sub
End Class

Public Class ADXRibbonCustomComboBox
    Inherits ADXRibbonControl
    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub
    Public Property Text As String = ""
    Public Property MaxLength As Integer
    Public Property SizeString As String
    Public Event OnChange As ADXRibbonOnChange_EventHandler

    ''' <summary>Typing: the box takes the text, then raises OnChange.</summary>
    Public Sub PerformChange(newText As String)
        Text = newText
        RaiseEvent OnChange(Me, Me, newText)
    End Sub
End Class

Public Class ADXRibbonEditBox
    Inherits ADXRibbonCustomComboBox
    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub
End Class

Public Class ADXRibbonLabel
    Inherits ADXRibbonControl
    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub
End Class

Public Class ADXRibbonSeparator
    Inherits ADXRibbonControl
    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub
End Class

Public Class ADXRibbonMenuSeparator
    Inherits ADXRibbonControl
    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub
End Class

Public Class ADXRibbonDialogBoxLauncher
    Inherits ADXRibbonControl
    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub
    Public Event OnAction As ADXRibbonOnAction_EventHandler

    Public Sub PerformAction()
        RaiseEvent OnAction(Me, Me, False)
    End Sub
End Class
