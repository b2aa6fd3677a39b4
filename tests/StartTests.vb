Public Class StartTests
    <Fact>
    Public Sub MainWindowOpensWithItsClientGroups()
        Using form As New frmServer
            form.Show()
            Application.DoEvents()
            Assert.True(form.Visible)
            Assert.Equal("Client 8", form.GroupBox8.Text)
            Assert.Same(form.GroupBox3, form.btnReset3.Parent)
        End Using
    End Sub
End Class
