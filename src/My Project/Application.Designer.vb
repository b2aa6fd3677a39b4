Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' frmServer is the program's main window: closing it ends the program.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.IxdeLix.frmServer
        End Sub
    End Class
End Namespace
