''' <summary>
''' When the form loads, shows My.Settings in an editable property grid.
''' </summary>
Public Class MainForm

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PropertyGrid1.SelectedObject = My.Settings
    End Sub
End Class
