Public Class MainFormTests

    <Fact>
    Public Sub ShownMainFormListsEverySettingWithItsStrings()
        Using form As New MainForm()
            form.Show()
            Assert.Equal(23, form.SettingsTree.Nodes.Count)
            Assert.Equal(New String() {"National Instruments|DASYLab", "National Instruments|ULx"},
                         form.SettingsTree.Nodes("ProgFilter").Nodes.Cast(Of System.Windows.Forms.TreeNode)().Select(Function(node) node.Text))
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheMainFormEndsTheRunAndSavesTheSettings()
        'My.Settings hooks its save onto the My.Application of the thread that reads it first,
        'so the program runs afresh in a domain of its own, as it does when started.
        Dim program = System.AppDomain.CreateDomain("App", Nothing, System.AppDomain.CurrentDomain.SetupInformation)
        Try
            program.DoCallBack(AddressOf RunTheProgram)
            Assert.True(CBool(program.GetData("saved")))
        Finally
            System.AppDomain.Unload(program)
        End Try
    End Sub

    Private Shared Sub RunTheProgram()
        AddHandler My.Settings.SettingsSaving, Sub(sender, e) System.AppDomain.CurrentDomain.SetData("saved", True)
        AddHandler My.Forms.MainForm.Shown, Sub(sender, e) CType(sender, System.Windows.Forms.Form).Close()
        My.Application.Run(New String() {})
    End Sub

End Class
