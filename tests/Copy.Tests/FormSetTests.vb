''' <summary>
''' Checks FormSet three ways: running the application until its main form closes itself, closing it
''' with its accept or cancel button, and reading the page tree. The first test relies on
''' AcceptButton closing the form, which the second test confirms.
''' </summary>
Public Class FormSetTests

    'The program's own start: My.MyApplication opens its main form, and Run ends once that form closes.
    <Fact>
    Public Sub ProgramStartsWithFormSetAndEndsWhenItCloses()
        ' The type is found by name in FormSet's assembly because the generated My application
        ' class is Friend.
        Dim applicationType = GetType(精灵Copy.FormSet).Assembly.GetType("精灵Copy.My.MyApplication")
        Dim program = CType(Activator.CreateInstance(applicationType), ApplicationServices.WindowsFormsApplicationBase)
        Dim mainForm As Form = Nothing
        Dim pressOK As EventHandler =
            Sub()
                ' Idle fires repeatedly, so the Nothing check means only the first open form is
                ' clicked, once.
                If mainForm Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    mainForm = Application.OpenForms(0)
                    ' Clicking OK closes the form, so Run can return and the test does not hang.
                    mainForm.AcceptButton.PerformClick()
                End If
            End Sub
        AddHandler Application.Idle, pressOK
        Try
            program.Run(New String() {})
        Finally
            ' Removed in Finally, so later code on this thread gets no stray clicks.
            RemoveHandler Application.Idle, pressOK
        End Try
        Assert.IsType(Of 精灵Copy.FormSet)(mainForm)
        Assert.True(program.SaveMySettingsOnExit)
    End Sub

    'AcceptButton is what Enter presses and CancelButton what Escape presses.
    <Theory>
    <InlineData(True, DialogResult.OK)>
    <InlineData(False, DialogResult.Cancel)>
    Public Sub ButtonClosesFormSetWithItsDialogResult(pressAccept As Boolean, expected As DialogResult)
        Using form As New 精灵Copy.FormSet()
            form.Show()
            Dim button As IButtonControl = If(pressAccept, form.AcceptButton, form.CancelButton)
            button.PerformClick()
            Assert.Equal(expected, form.DialogResult)
            Assert.True(form.IsDisposed, "FormSet stays open")
        End Using
    End Sub

    <Fact>
    Public Sub TreeShowsEachGroupWithItsPage()
        Using form As New 精灵Copy.FormSet()
            Dim tree = form.Controls.OfType(Of TreeView)().Single()
            Dim pages = tree.Nodes.Cast(Of TreeNode)().SelectMany(Function(group) group.Nodes.Cast(Of TreeNode)())
            ' FullPath joins the group and page text with the tree's PathSeparator.
            Assert.Equal({"个性化设置\提示音", "软件配置\剪切板捕获设置"}, pages.Select(Function(page) page.FullPath))
        End Using
    End Sub
End Class
