' Stand-in for the toolbar library that cannot be had here: the tools, their properties and
' the collections that hold them.
Imports System.Collections.ObjectModel

Namespace UltraWinToolbars

    Public Enum RibbonToolSize
        Large
    End Enum

    Public Enum LabelMenuDisplayStyle
        [Default]
        Header
    End Enum

    Public Class SharedProps
        Public Property Caption As String
    End Class

    Public Class InstanceProps
        Public Property IsFirstInGroup As Boolean
        Public Property MinimumSizeOnRibbon As RibbonToolSize
    End Class

    Public MustInherit Class ToolBase

        Protected Sub New(key As String)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        ' Shared by the tool and every instance of it that AddTool makes.
        Public ReadOnly Property SharedProps As New SharedProps
        Public ReadOnly Property InstanceProps As New InstanceProps
        Friend Property Manager As UltraToolbarsManager

        Public ReadOnly Property SharedPropsInternal As SharedProps
            Get
                Return SharedProps
            End Get
        End Property

        Friend Function CreateInstance() As ToolBase
            Dim instance = CType(MemberwiseClone(), ToolBase)
            instance._InstanceProps = New InstanceProps
            Return instance
        End Function

    End Class

    Public Class LabelTool
        Inherits ToolBase

        Public Sub New(key As String)
            MyBase.New(key)
        End Sub

    End Class

    Public Class ButtonTool
        Inherits ToolBase

        Public Sub New(key As String)
            MyBase.New(key)
        End Sub

    End Class

    Public Class PopupMenuSettings
        Public Property LabelDisplayStyle As LabelMenuDisplayStyle
    End Class

    Public Class PopupMenuTool
        Inherits ToolBase

        Public Sub New(key As String)
            MyBase.New(key)
            Tools = New ToolsCollection(Nothing, Me)
        End Sub

        Public ReadOnly Property Tools As ToolsCollection
        Public ReadOnly Property Settings As New PopupMenuSettings

    End Class

    ' The manager's collection holds one tool per key; a popup's or a ribbon group's holds
    ' instances of the manager's tools.
    Public Class ToolsCollection
        Inherits Collection(Of ToolBase)

        Private ReadOnly manager As UltraToolbarsManager
        Private ReadOnly popup As PopupMenuTool

        Friend Sub New(manager As UltraToolbarsManager, popup As PopupMenuTool)
            Me.manager = manager
            Me.popup = popup
        End Sub

        Default Public Overloads ReadOnly Property Item(key As String) As ToolBase
            Get
                Return Me.First(Function(tool) tool.Key = key)
            End Get
        End Property

        Public Function Exists(key As String) As Boolean
            Return Me.Any(Function(tool) tool.Key = key)
        End Function

        Public Sub AddRange(tools As ToolBase())
            For Each tool In tools
                Add(tool)
            Next
        End Sub

        Public Sub AddTool(key As String)
            Add(popup.Manager.Tools(key).CreateInstance())
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, tool As ToolBase)
            If manager IsNot Nothing Then
                If Exists(tool.Key) Then Throw New ArgumentException("The key " & tool.Key & " is already in use.")
                tool.Manager = manager
            End If
            MyBase.InsertItem(index, tool)
        End Sub

    End Class

    Public Class RibbonGroup

        Public Sub New(key As String)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        Public Property Caption As String
        Public ReadOnly Property Tools As New ToolsCollection(Nothing, Nothing)

    End Class

    Public Class RibbonTab

        Public Sub New(key As String)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        Public Property Caption As String
        Public ReadOnly Property Groups As New List(Of RibbonGroup)

    End Class

End Namespace
