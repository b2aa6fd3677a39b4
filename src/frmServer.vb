' Lists the clients defined in Clients.ini, prepares a local folder set for each, and opens the
' web folder or client settings dialog from the toolbar. Load fills cboClients from the INI
' sections, and btnWebFolder_Click later reads the selected entry, so the Load handler must run
' before any client can be chosen. The oINI reader is shared between Load, which fills it, and
' FormClosing, which releases it. The form also declares eight numbered panels of ping, job and
' success labels, each with its own reset button, selection checkbox, timer and Winsock control.
Imports Winsock.Net
Imports INIFile

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmServer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls whose names end in the same digit, 1 to 8, belong to one panel, though they are not
    ''' declared in numeric order.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblPing1 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents lblJob1 As System.Windows.Forms.Label
    Friend WithEvents lblSuccess1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSuccess2 As System.Windows.Forms.Label
    Friend WithEvents lblJob2 As System.Windows.Forms.Label
    Friend WithEvents lblPing2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSuccess4 As System.Windows.Forms.Label
    Friend WithEvents lblJob4 As System.Windows.Forms.Label
    Friend WithEvents lblPing4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSuccess3 As System.Windows.Forms.Label
    Friend WithEvents lblJob3 As System.Windows.Forms.Label
    Friend WithEvents lblPing3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSuccess6 As System.Windows.Forms.Label
    Friend WithEvents lblJob6 As System.Windows.Forms.Label
    Friend WithEvents lblPing6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSuccess5 As System.Windows.Forms.Label
    Friend WithEvents lblJob5 As System.Windows.Forms.Label
    Friend WithEvents lblPing5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSuccess8 As System.Windows.Forms.Label
    Friend WithEvents lblJob8 As System.Windows.Forms.Label
    Friend WithEvents lblPing8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSuccess7 As System.Windows.Forms.Label
    Friend WithEvents lblJob7 As System.Windows.Forms.Label
    Friend WithEvents lblPing7 As System.Windows.Forms.Label
    Friend WithEvents StartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ProtectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ImageListNotify As System.Windows.Forms.ImageList
    Friend WithEvents btnReset1 As System.Windows.Forms.Button
    Friend WithEvents btnReset2 As System.Windows.Forms.Button
    Friend WithEvents btnReset3 As System.Windows.Forms.Button
    Friend WithEvents btnReset4 As System.Windows.Forms.Button
    Friend WithEvents btnReset6 As System.Windows.Forms.Button
    Friend WithEvents btnReset5 As System.Windows.Forms.Button
    Friend WithEvents btnReset8 As System.Windows.Forms.Button
    Friend WithEvents btnReset7 As System.Windows.Forms.Button
    Friend WithEvents lstLog As System.Windows.Forms.ListBox
    Friend WithEvents Winsock1 As Winsock.Net.Winsock
    Friend WithEvents Winsock2 As Winsock.Net.Winsock
    Friend WithEvents Winsock3 As Winsock.Net.Winsock
    Friend WithEvents Winsock4 As Winsock.Net.Winsock
    Friend WithEvents Winsock5 As Winsock.Net.Winsock
    Friend WithEvents Winsock6 As Winsock.Net.Winsock
    Friend WithEvents Winsock7 As Winsock.Net.Winsock
    Friend WithEvents Winsock8 As Winsock.Net.Winsock
    Friend WithEvents chkSelect1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelect2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelect4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelect3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelect6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelect5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelect8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelect7 As System.Windows.Forms.CheckBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents cboClients As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents btnSync As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnUpload As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents btnSettingsDownload As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnSettingsUpload As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ErrorLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnErrorLogDownload As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnErrorLogOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ServerLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnServerLogDownload As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnServerLogOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnWebFolder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents btnRestart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendSpecialCommandToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtSpecialCommand As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnSettingsEdit As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Created with the form instance, so the reader exists before the Load handler calls LoadFile
    ''' on it.
    ''' </summary>
    Dim oINI As New INIFile.INIFile
    Dim boolPasswordProtected As Boolean
    Dim strPassUserName As String
    Dim strPassPassword As String
    ''' <summary>
    ''' Built when the form instance is created, so the path follows the executable's folder rather
    ''' than the current working directory.
    ''' </summary>
    Dim strLogPath As String = Application.StartupPath & "\ServerLog.txt"

    ''' <summary>
    ''' Field initializers such as oINI and strLogPath run before InitializeComponent, which then
    ''' creates every control declared above.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block lets the base form release its handle even if disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed components
            ' are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' For a Clients.ini with three sections, the combo receives "1", "2" and "3", and fifteen
    ''' folders are ensured, from Client1\Outbox through Client3\Backup.
    ''' </summary>
    Private Sub frmServer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            'read in clients.ini file
            oINI.LoadFile(Application.StartupPath & "\Clients.ini")
            ' Clients are numbered from 1 in section order. Each gets the local copy folders that
            ' frmWebFolder's downloads and offline jobs read and write.
            For i As Integer = 1 To oINI.Sections.Count
                ' The entry is the client's number as text, not its section name, and this text is
                ' what btnWebFolder_Click passes on.
                cboClients.Items.Add(i.ToString)
                For Each folderName As String In {"Outbox", "Ordering", "Images", "Settings", "Backup"}
                    ' CreateDirectory also builds the missing ClientN parent folder and does
                    ' nothing for folders that already exist, so running Load again on the same
                    ' setup is harmless.
                    System.IO.Directory.CreateDirectory(Application.StartupPath & "\Client" & i & "\" & folderName)
                Next
            Next
            ' Selecting the first client gives the web folder button a target right away. With
            ' zero sections nothing is selected and that button does nothing.
            If cboClients.Items.Count > 0 Then cboClients.SelectedIndex = 0
        Catch ex As Exception
            ' An exception stops the loop, so clients added before the failure stay in the list
            ' and later ones are absent. The handler name is passed along with Err and the
            ' exception.
            ExLogger("frmServer_Load", Err, ex)
        End Try
    End Sub

    Private Sub frmServer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any error raised while closing is ignored, so the form always goes on to close.
        On Error Resume Next
        ' Only the form's reference to the INI reader is dropped here. Nothing is saved back to
        ' Clients.ini.
        oINI = Nothing
    End Sub

    ''' <summary>
    ''' The Exit Sub guard below covers the empty list left by a Clients.ini with no sections or by
    ''' a failed Load.
    ''' </summary>
    Private Sub btnWebFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWebFolder.Click
        ' With no client listed there is no web folder to open.
        If cboClients.SelectedItem Is Nothing Then Exit Sub
        ' The dialog gets the selected client's number, such as "2", as a string. Using disposes
        ' it after ShowDialog returns, because a form shown modally is not disposed when it
        ' closes.
        Using frm As New frmWebFolder(cboClients.SelectedItem.ToString)
            frm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Unlike the web folder button, this dialog gets no client number and opens whether or not a
    ''' client is selected.
    ''' </summary>
    Private Sub btnSettingsEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSettingsEdit.Click
        Using frm As New frmClientSettings
            frm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, so this menu item goes through the same cleanup as closing the
    ''' window any other way.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
