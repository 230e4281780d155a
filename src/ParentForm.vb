''' <summary>
''' On load, creates a ChildForm and shows it as an MDI child inside this form.
''' </summary>
Public Class ParentForm

    Private Sub ParentForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim child = New ChildForm()
        child.MdiParent = Me
        child.Show()
    End Sub

End Class
