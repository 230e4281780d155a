' Stand-in for the toolbar library that cannot be had here: the manager shows its ribbon with
' Windows Forms' own controls in the top dock area that names it.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace UltraWinToolbars

    ' The values are those of the DockStyle that a dock area takes.
    Public Enum DockedPosition
        Top = DockStyle.Top
        Bottom = DockStyle.Bottom
        Left = DockStyle.Left
        Right = DockStyle.Right
    End Enum

    Public Class UltraToolbarsDockArea
        Inherits Control

        Public Property ToolbarsManager As UltraToolbarsManager
        Public Property InitialResizeAreaExtent As Integer

        Public Property DockedPosition As DockedPosition
            Get
                Return CType(Dock, DockedPosition)
            End Get
            Set(value As DockedPosition)
                Dock = CType(value, DockStyle)
            End Set
        End Property

    End Class

    Public Class Ribbon
        Public Property Visible As Boolean
        Public ReadOnly Property NonInheritedRibbonTabs As New List(Of RibbonTab)
    End Class

    Public Class BeforeToolDropdownEventArgs
        Inherits EventArgs

        Public Sub New(tool As ToolBase)
            Me.Tool = tool
        End Sub

        Public ReadOnly Property Tool As ToolBase

    End Class

    Public Class UltraToolbarsManager
        Inherits Component
        Implements ISupportInitialize

        Public Event BeforeToolDropdown(sender As Object, e As BeforeToolDropdownEventArgs)

        Public Sub New(container As IContainer)
            Tools = New ToolsCollection(Me, Nothing)
            container.Add(Me)
        End Sub

        Public ReadOnly Property Tools As ToolsCollection
        Public ReadOnly Property Ribbon As New Ribbon
        Public Property DockWithinContainer As Control
        Public Property DockWithinContainerBaseType As Type
        Public Property DesignerFlags As Integer
        ''' <summary>
        ''' In this stub ShowFullMenusDelay and DesignerFlags are only stored and nothing reads
        ''' them, unlike the library, which uses the delay before it shows full menus.
        ''' </summary>
        Public Property ShowFullMenusDelay As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If Not Ribbon.Visible Then Return
            Dim area = DockWithinContainer.Controls.OfType(Of UltraToolbarsDockArea)().First(
                Function(dockArea) dockArea.ToolbarsManager Is Me AndAlso dockArea.DockedPosition = DockedPosition.Top)
            Dim tabs = New TabControl With {.Dock = DockStyle.Fill}
            For Each ribbonTab In Ribbon.NonInheritedRibbonTabs
                Dim page = New TabPage(ribbonTab.Caption)
                Dim groups = New FlowLayoutPanel With {.Dock = DockStyle.Fill}
                For Each ribbonGroup In ribbonTab.Groups
                    Dim box = New GroupBox With {.Text = ribbonGroup.Caption}
                    Dim strip = New ToolStrip With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden}
                    For Each tool In ribbonGroup.Tools
                        ' In this stub every tool in a ribbon group becomes a drop-down button,
                        ' whatever its type or MinimumSizeOnRibbon, unlike the library's ribbon,
                        ' which draws each tool by its kind and size.
                        Dim button = New ToolStripDropDownButton(Tools(tool.Key).SharedProps.Caption)
                        Dim key = tool.Key
                        AddHandler button.DropDownOpening, Sub() ShowTools(button, key)
                        strip.Items.Add(button)
                    Next
                    box.Controls.Add(strip)
                    groups.Controls.Add(box)
                Next
                page.Controls.Add(groups)
                tabs.TabPages.Add(page)
            Next
            area.Controls.Add(tabs)
        End Sub

        ' Raises BeforeToolDropdown with the manager's tool, then lists its tools as they stand.
        Private Sub ShowTools(button As ToolStripDropDownButton, key As String)
            Dim popup As PopupMenuTool = Tools(key)
            RaiseEvent BeforeToolDropdown(Me, New BeforeToolDropdownEventArgs(popup))
            button.DropDownItems.Clear()
            For Each tool In popup.Tools
                If tool.InstanceProps.IsFirstInGroup AndAlso button.DropDownItems.Count > 0 Then
                    button.DropDownItems.Add(New ToolStripSeparator())
                End If
                If TypeOf tool Is LabelTool Then
                    Dim label = New ToolStripLabel(tool.SharedProps.Caption)
                    If popup.Settings.LabelDisplayStyle = LabelMenuDisplayStyle.Header Then
                        label.Font = New Font(label.Font, FontStyle.Bold)
                    End If
                    button.DropDownItems.Add(label)
                Else
                    button.DropDownItems.Add(New ToolStripMenuItem(tool.SharedProps.Caption))
                End If
            Next
        End Sub

    End Class

End Namespace
