Imports Infragistics.Win.UltraWinToolbars

Public Class ChildForm

    Private Sub UltraToolbarsManager1_BeforeToolDropdown(sender As System.Object, e As Infragistics.Win.UltraWinToolbars.BeforeToolDropdownEventArgs) Handles UltraToolbarsManager1.BeforeToolDropdown
        ' The dropdown's key is upper-cased before the comparison, so the menu is rebuilt only for
        ' the "CHILDPOPUP" key in any letter case, on every dropdown.
        If e.Tool.Key.ToUpper = "CHILDPOPUP" Then
            Dim tool As Infragistics.Win.UltraWinToolbars.PopupMenuTool = e.Tool
            ' Clearing first stops repeated dropdowns from stacking duplicate entries.
            tool.Tools.Clear()

            Dim labelTool = New LabelTool("ChildExistingInvoices")
            ' Root tools are shared by key, so each is registered with the manager only on its
            ' first dropdown.
            If UltraToolbarsManager1.Tools.Exists(labelTool.Key) = False Then
                UltraToolbarsManager1.Tools.Add(labelTool)
            End If
            labelTool.SharedProps.Caption = "Open Existing Invoice"

            tool.Tools.AddTool(labelTool.Key)
            tool.Tools.Item(labelTool.Key).InstanceProps.IsFirstInGroup = True
            tool.Settings.LabelDisplayStyle = LabelMenuDisplayStyle.Header

            ' This builds five buttons keyed "CHILDINVOICEID:1" to "CHILDINVOICEID:5", captioned
            ' "1" to "5".
            For i = 1 To 5
                Dim billtool = New ButtonTool(String.Format("CHILDINVOICEID:{0}", i))
                If UltraToolbarsManager1.Tools.Exists(billtool.Key) = False Then
                    UltraToolbarsManager1.Tools.Add(billtool)
                End If
                tool.Tools.AddTool(billtool.Key)
                billtool.SharedProps.Caption = i.ToString
            Next
        End If
    End Sub

End Class
