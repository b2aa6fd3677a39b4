' Declares the field half of a Windows Forms settings dialog: each field holds one control on a
' tab, and the field names refer to network sync, ports, device discovery, connection retries and
' timeouts, file receiving, sending modes, image and chat display, and watermark options. Because
' every control is declared WithEvents, other parts of the same partial class can attach handlers
' with Handles clauses instead of AddHandler. Friend access lets other code in the same assembly
' read or set these controls directly. The class inherits Form, so the components container is
' where designer-created components are usually kept so they can be disposed with the form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmClientSettings
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each TabPage field is one page of a tab control, and the GroupBox fields group related
    ''' inputs inside a page. Moving a control between them changes its parent, not its field.
    ''' </summary>
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This is an ordinary TextBox, so any masking of the password depends on its PasswordChar or
    ''' UseSystemPasswordChar setting, not on the field type.
    ''' </summary>
    Friend WithEvents txtNetSyncPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtNetSyncUserName As System.Windows.Forms.TextBox
    Friend WithEvents chkNetPassiveMode As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A ComboBox exposes SelectedIndex as -1 when nothing is chosen, so code reading this option
    ''' must handle that value.
    ''' </summary>
    Friend WithEvents cboNetSyncOption As System.Windows.Forms.ComboBox
    Friend WithEvents chkNetSyncStart As System.Windows.Forms.CheckBox
    Friend WithEvents txtNetSyncRemoteDir As System.Windows.Forms.TextBox
    Friend WithEvents txtNetSyncHostName As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents chkNetStart As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal bounded by Minimum and Maximum, so a port read from here
    ''' needs a conversion to an integer type. Setting Value outside that range throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents nudLocalPort As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtRemoteHost As System.Windows.Forms.TextBox
    Friend WithEvents nudRemotePort As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The Undo, Cancel and OK buttons raise Click events that can be bound by Handles clauses
    ''' because they are declared WithEvents.
    ''' </summary>
    Friend WithEvents btnUndo As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    ''' <summary>
    ''' Switching pages in this TabControl raises SelectedIndexChanged, and controls on pages not
    ''' yet shown are still fully available through these fields.
    ''' </summary>
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents chkDevRecognition As System.Windows.Forms.CheckBox
    Friend WithEvents chkTracer As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' TrackBar.Value is an Integer clamped to Minimum through Maximum, and a ValueChanged or
    ''' Scroll handler can copy it into a nearby label such as lblDiscoveryLength.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents chkRememberDevs As System.Windows.Forms.CheckBox
    Friend WithEvents chkDiscoverDelay As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents nudDevDiscoverNo As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudDiscoverTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkDevDiscNo As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lblDiscoveryLength As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents nudRememberTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents lblRetries As System.Windows.Forms.Label
    ''' <summary>
    ''' The retry and connection track bars sit next to the labels lblRetryStatus and
    ''' lblConnTimeout, which can show the current slider value as text.
    ''' </summary>
    Friend WithEvents TrackBarRetries As System.Windows.Forms.TrackBar
    Friend WithEvents lblRetryStatus As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents chkRequestPIN As System.Windows.Forms.CheckBox
    Friend WithEvents lblConnTimeout As System.Windows.Forms.Label
    ''' <summary>
    ''' A MaskedTextBox checks each typed character against its Mask property, and its Text can
    ''' include literal and prompt characters depending on TextMaskFormat.
    ''' </summary>
    Friend WithEvents mtxtPIN As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TrackBarConn As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' The send, receive and discover NumericUpDown controls each hold a separate Decimal value, so
    ''' each needs its own conversion when read.
    ''' </summary>
    Friend WithEvents nudConnSend As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents nudConnReceive As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents nudConnDiscover As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents chkRssGif As System.Windows.Forms.CheckBox
    Friend WithEvents chkBmailDelete As System.Windows.Forms.CheckBox
    Friend WithEvents txtBmail As System.Windows.Forms.TextBox
    Friend WithEvents chkBmail As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This multi-line text field is a free-form string, so any list it holds must be split by the
    ''' code that reads it.
    ''' </summary>
    Friend WithEvents txtVirusExtensions As System.Windows.Forms.TextBox
    Friend WithEvents chkVirusProtection As System.Windows.Forms.CheckBox
    Friend WithEvents txtPPCadminAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents chkPPCactivation As System.Windows.Forms.CheckBox
    Friend WithEvents chkPictureRecognition As System.Windows.Forms.CheckBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents chkFilesOrdering As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The maximum file size is kept as a Decimal Value like every NumericUpDown. Any unit
    ''' conversion is left to the code that reads it.
    ''' </summary>
    Friend WithEvents nudReceiveFileSizeMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents chkReceiveUnique As System.Windows.Forms.CheckBox
    Friend WithEvents nudOrderingPause As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents chkPersonalSending As System.Windows.Forms.CheckBox
    Friend WithEvents nudRSSfeedTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkSendRSSfeed As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents chkSingleSendWithCodes As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' WinForms makes radio buttons that share the same parent container mutually exclusive, so the
    ''' six send mode buttons only act as one choice if they stay in one container.
    ''' </summary>
    Friend WithEvents rbSendCampaign As System.Windows.Forms.RadioButton
    Friend WithEvents txtWelcomeFile As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The ListView shows rows whose columns come from the four ColumnHeader fields below. Each
    ''' row's SubItems line up with those columns by index, and column 0 is the item's own Text.
    ''' </summary>
    Friend WithEvents lvwWelcomeFiles As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' This button is paired with txtWelcomeFile, which can show a chosen path before it is added
    ''' to the list.
    ''' </summary>
    Friend WithEvents btnWelcomeFile As System.Windows.Forms.Button
    Friend WithEvents rbSendSingle As System.Windows.Forms.RadioButton
    Friend WithEvents rbSendSingleRandom As System.Windows.Forms.RadioButton
    Friend WithEvents rbSendMulti As System.Windows.Forms.RadioButton
    Friend WithEvents rbSendSmart As System.Windows.Forms.RadioButton
    Friend WithEvents rbSendRandom As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents nudImageThumbSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtImageAprooveDevAddress As System.Windows.Forms.TextBox
    Friend WithEvents chkImageAproove As System.Windows.Forms.CheckBox
    Friend WithEvents chkImageHeaderGreetings As System.Windows.Forms.CheckBox
    Friend WithEvents chkImageFooterScroll As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A LinkLabel raises LinkClicked rather than Click for its link area, so a handler for it must
    ''' use that event.
    ''' </summary>
    Friend WithEvents LinkLblChatBackgroundClear As System.Windows.Forms.LinkLabel
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents btnChatFontChange As System.Windows.Forms.Button
    ''' <summary>
    ''' The chat font and background image are shown as text, and each has a change button beside it
    ''' that can fill in that text.
    ''' </summary>
    Friend WithEvents txtChatFont As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents btnChatBackgroundChange As System.Windows.Forms.Button
    Friend WithEvents txtChatBackgroundImage As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    ''' <summary>
    ''' The image delay and thumbnail size are NumericUpDown values and carry Decimal precision set
    ''' by their DecimalPlaces property.
    ''' </summary>
    Friend WithEvents nudImageDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtChatText As System.Windows.Forms.TextBox
    Friend WithEvents chkChat As System.Windows.Forms.CheckBox
    Friend WithEvents txtImageFooterText As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents chkImageViewer As System.Windows.Forms.CheckBox
    Friend WithEvents txtImageHeaderText As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents chkWatermarkMacAddress As System.Windows.Forms.CheckBox
    Friend WithEvents chkWatermarkDateTime As System.Windows.Forms.CheckBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents chkWatermarkTicketNumber As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This combo box and nudMaxTickets are next to the watermark check boxes on the same tab, and
    ''' can be enabled or read together with chkLottaryTicket.
    ''' </summary>
    Friend WithEvents cboLotteryType As System.Windows.Forms.ComboBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents nudMaxTickets As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkLottaryTicket As System.Windows.Forms.CheckBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents chkWatermarked As System.Windows.Forms.CheckBox
    Friend WithEvents nudLottaryDiscNo As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The button and the text box next to it hold a file path for chkLottaryTicket related
    ''' settings, following the same pattern as the welcome file.
    ''' </summary>
    Friend WithEvents btnLottaryWinFile As System.Windows.Forms.Button
    Friend WithEvents txtLottaryWinFile As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Int16 holds values from -32768 through 32767, so any client ID assigned here must fit that
    ''' range or the conversion overflows.
    ''' </summary>
    Private iClientID As Int16
End Class
