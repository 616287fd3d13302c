''' <summary>
''' On load, fills SettingsTree with one node per setting, keyed by its name, and a child node for
''' each string the setting holds.
''' </summary>
Public Class MainForm

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each setting As System.Configuration.SettingsProperty In My.Settings.Properties
            Dim node As System.Windows.Forms.TreeNode = Me.SettingsTree.Nodes.Add(setting.Name, setting.Name)
            ' Each setting must be a StringCollection, or this cast throws.
            For Each value As String In CType(My.Settings(setting.Name), System.Collections.Specialized.StringCollection)
                node.Nodes.Add(value)
            Next
        Next
    End Sub

End Class
