Imports System.Windows.Forms
Imports MDI_MergePopupMenuOddity
Imports Xunit

''' <summary>
''' Runs the program's own forms and looks through the Windows Forms controls that the stub ribbon
''' builds, to check what the child form's popup menu lists when it drops down.
''' </summary>
Public Class ProgramTests

    ' The ParentForm, shown as the program shows it.
    Private Shared Function ShowParent() As ParentForm
        Dim parent = New ParentForm()
        ' Show raises Load, and its handler creates the ChildForm and makes it an MDI child, so
        ' MdiChildren is already filled when ShowParent returns.
        parent.Show()
        Return parent
    End Function

    ''' <summary>
    ''' Searches the control tree depth first: a ToolStrip is checked for a drop-down button whose
    ''' Text equals caption, and any other control is searched through its children. This reaches
    ''' strips nested in group boxes, panels and tab pages, and gives Nothing if no button matches.
    ''' </summary>
    Private Shared Function FindRibbonButton(parent As Control, caption As String) As ToolStripDropDownButton
        For Each child As Control In parent.Controls
            Dim strip = TryCast(child, ToolStrip)
            Dim button = If(strip Is Nothing, FindRibbonButton(child, caption),
                            strip.Items.OfType(Of ToolStripDropDownButton)().FirstOrDefault(Function(item) item.Text = caption))
            If button IsNot Nothing Then Return button
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub StartShowsOneChildFormInsideTheParent()
        Using parent = ShowParent()
            Assert.IsType(Of ChildForm)(Assert.Single(parent.MdiChildren))
        End Using
    End Sub

    <Fact>
    Public Sub ChildPopupListsTheHeadingAndFiveInvoicesEachTimeItDropsDown()
        Using parent = ShowParent()
            Dim button = FindRibbonButton(parent.MdiChildren(0), "ChildPopup")
            ' The menu is opened twice because the stub's ShowTools clears and rebuilds the items
            ' on each DropDownOpening, so the second pass checks that the rebuilt list is the same
            ' as the first and not doubled or changed.
            For opening = 1 To 2
                button.ShowDropDown()
                Dim entries = button.DropDownItems.Cast(Of ToolStripItem)().ToList()
                Assert.Equal({"Open Existing Invoice", "1", "2", "3", "4", "5"}, entries.Select(Function(entry) entry.Text))
                ' The first entry is bold only when the stub drew it as a label in a popup whose
                ' LabelDisplayStyle is Header.
                Assert.True(entries(0).Font.Bold)
                button.HideDropDown()
            Next
        End Using
    End Sub

End Class
