Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChildForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChildTab As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("ChildTab")
        Dim ribbonGroup1 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ribbonGroup1")
        Dim ChildPopupMenu As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("ChildPopup")
        Dim ChildPopupMenu1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("ChildPopup")
        Me.UltraToolbarsManager1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.ChildForm_Fill_Panel = New Infragistics.Win.Misc.UltraPanel()
        Me._ChildForm_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._ChildForm_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._ChildForm_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._ChildForm_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        CType(Me.UltraToolbarsManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ChildForm_Fill_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraToolbarsManager1
        '
        Me.UltraToolbarsManager1.DesignerFlags = 1
        Me.UltraToolbarsManager1.DockWithinContainer = Me
        Me.UltraToolbarsManager1.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        ChildTab.Caption = "ChildTab"
        ribbonGroup1.Caption = "ribbonGroup1"
        ChildPopupMenu.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ribbonGroup1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ChildPopupMenu})
        ChildTab.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {ribbonGroup1})
        Me.UltraToolbarsManager1.Ribbon.NonInheritedRibbonTabs.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonTab() {ChildTab})
        Me.UltraToolbarsManager1.Ribbon.Visible = True
        Me.UltraToolbarsManager1.ShowFullMenusDelay = 500
        ChildPopupMenu1.SharedPropsInternal.Caption = "ChildPopup"
        Me.UltraToolbarsManager1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ChildPopupMenu1})
        '
        'ChildForm_Fill_Panel
        '
        Me.ChildForm_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChildForm_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChildForm_Fill_Panel.Location = New System.Drawing.Point(8, 189)
        Me.ChildForm_Fill_Panel.Name = "ChildForm_Fill_Panel"
        Me.ChildForm_Fill_Panel.Size = New System.Drawing.Size(435, 217)
        Me.ChildForm_Fill_Panel.TabIndex = 0
        '
        '_ChildForm_Toolbars_Dock_Area_Left
        '
        Me._ChildForm_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._ChildForm_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._ChildForm_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._ChildForm_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._ChildForm_Toolbars_Dock_Area_Left.InitialResizeAreaExtent = 8
        Me._ChildForm_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 189)
        Me._ChildForm_Toolbars_Dock_Area_Left.Name = "_ChildForm_Toolbars_Dock_Area_Left"
        Me._ChildForm_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(8, 217)
        Me._ChildForm_Toolbars_Dock_Area_Left.ToolbarsManager = Me.UltraToolbarsManager1
        '
        '_ChildForm_Toolbars_Dock_Area_Right
        '
        Me._ChildForm_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._ChildForm_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._ChildForm_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._ChildForm_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._ChildForm_Toolbars_Dock_Area_Right.InitialResizeAreaExtent = 8
        Me._ChildForm_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(443, 189)
        Me._ChildForm_Toolbars_Dock_Area_Right.Name = "_ChildForm_Toolbars_Dock_Area_Right"
        Me._ChildForm_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(8, 217)
        Me._ChildForm_Toolbars_Dock_Area_Right.ToolbarsManager = Me.UltraToolbarsManager1
        '
        '_ChildForm_Toolbars_Dock_Area_Top
        '
        Me._ChildForm_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._ChildForm_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._ChildForm_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._ChildForm_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._ChildForm_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._ChildForm_Toolbars_Dock_Area_Top.Name = "_ChildForm_Toolbars_Dock_Area_Top"
        Me._ChildForm_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(451, 189)
        Me._ChildForm_Toolbars_Dock_Area_Top.ToolbarsManager = Me.UltraToolbarsManager1
        '
        '_ChildForm_Toolbars_Dock_Area_Bottom
        '
        Me._ChildForm_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._ChildForm_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._ChildForm_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._ChildForm_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._ChildForm_Toolbars_Dock_Area_Bottom.InitialResizeAreaExtent = 8
        Me._ChildForm_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 406)
        Me._ChildForm_Toolbars_Dock_Area_Bottom.Name = "_ChildForm_Toolbars_Dock_Area_Bottom"
        Me._ChildForm_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(451, 8)
        Me._ChildForm_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.UltraToolbarsManager1
        '
        'ChildForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(451, 414)
        Me.Controls.Add(Me.ChildForm_Fill_Panel)
        Me.Controls.Add(Me._ChildForm_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._ChildForm_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._ChildForm_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me._ChildForm_Toolbars_Dock_Area_Top)
        Me.Name = "ChildForm"
        Me.Text = "ChildForm"
        CType(Me.UltraToolbarsManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ChildForm_Fill_Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraToolbarsManager1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents ChildForm_Fill_Panel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents _ChildForm_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _ChildForm_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _ChildForm_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _ChildForm_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
End Class
