<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.bufferedLinkLabel1 = New CommandButton()
        Me.bufferedLinkLabel2 = New CommandButton()
        Me.SuspendLayout()
        '
        'bufferedLinkLabel1
        '
        Me.bufferedLinkLabel1.AutoSize = True
        Me.bufferedLinkLabel1.Location = New System.Drawing.Point(24, 24)
        Me.bufferedLinkLabel1.Name = "bufferedLinkLabel1"
        Me.bufferedLinkLabel1.Text = "Menu"
        '
        'bufferedLinkLabel2
        '
        Me.bufferedLinkLabel2.AutoSize = True
        Me.bufferedLinkLabel2.Location = New System.Drawing.Point(24, 56)
        Me.bufferedLinkLabel2.Name = "bufferedLinkLabel2"
        Me.bufferedLinkLabel2.Text = "Select mode"
        '
        'MainForm2
        '
        Me.ClientSize = New System.Drawing.Size(480, 320)
        Me.Controls.Add(Me.bufferedLinkLabel1)
        Me.Controls.Add(Me.bufferedLinkLabel2)
        Me.Name = "MainForm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()
        AddHandler Me.Load, AddressOf MainForm2_Load
        AddHandler Me.bufferedLinkLabel1.LinkClicked, AddressOf bufferedLinkLabel1_LinkClicked
        AddHandler Me.bufferedLinkLabel2.LinkClicked, AddressOf bufferedLinkLabel2_LinkClicked
    End Sub

    Friend WithEvents closeCommand As System.Windows.Forms.Label
    Friend WithEvents minimizeCommand As System.Windows.Forms.Label
    Friend WithEvents linkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents linkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents linkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents linkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents mainToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents containerPanel As CommandButton2
    Friend WithEvents mapPanel As CommandButton2
    Friend WithEvents testingPanel As CommandButton2
    Friend WithEvents mapStarsPicture As System.Windows.Forms.PictureBox
    Friend WithEvents label26 As System.Windows.Forms.Label
    Friend WithEvents label25 As System.Windows.Forms.Label
    Friend WithEvents label24 As System.Windows.Forms.Label
    Friend WithEvents mapUploadLabel As System.Windows.Forms.Label
    Friend WithEvents mapDownLabel As System.Windows.Forms.Label
    Friend WithEvents mapPingLabel As System.Windows.Forms.Label
    Friend WithEvents mapLocationLabel As System.Windows.Forms.Label
    Friend WithEvents mapNameLabel As System.Windows.Forms.Label
    Friend WithEvents label17 As System.Windows.Forms.Label
    Friend WithEvents label16 As System.Windows.Forms.Label
    Friend WithEvents label15 As System.Windows.Forms.Label
    Friend WithEvents testingOverallLabel As System.Windows.Forms.Label
    Friend WithEvents label14 As System.Windows.Forms.Label
    Friend WithEvents testingUploadLabel As System.Windows.Forms.Label
    Friend WithEvents label12 As System.Windows.Forms.Label
    Friend WithEvents testingDownloadLabel As System.Windows.Forms.Label
    Friend WithEvents label10 As System.Windows.Forms.Label
    Friend WithEvents testingPingFailLabel As System.Windows.Forms.Label
    Friend WithEvents label8 As System.Windows.Forms.Label
    Friend WithEvents testingPingSuccessLabel As System.Windows.Forms.Label
    Friend WithEvents label6 As System.Windows.Forms.Label
    Friend WithEvents testingStatusLabel As System.Windows.Forms.Label
    Friend WithEvents label4 As System.Windows.Forms.Label
    Friend WithEvents linkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents label2 As System.Windows.Forms.Label
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents bufferedPanel1 As CommandButton2
    Friend WithEvents bufferedPicture2 As AppIconHolder
    Friend WithEvents bufferedPicture1 As AppIconHolder
    Friend WithEvents bufferedPicture6 As AppIconHolder
    Friend WithEvents bufferedPicture5 As AppIconHolder
    Friend WithEvents bufferedPicture4 As AppIconHolder
    Friend WithEvents bufferedPicture3 As AppIconHolder
    Friend WithEvents bufferedPanel8 As CommandButton2
    Friend WithEvents testingStatusBar As CommandButton2
    Friend WithEvents bufferedPanel6 As CommandButton2
    Friend WithEvents testingPingBar As CommandButton2
    Friend WithEvents bufferedPanel4 As CommandButton2
    Friend WithEvents testingDownloadBar As CommandButton2
    Friend WithEvents bufferedPanel2 As CommandButton2
    Friend WithEvents testingUploadBar As CommandButton2
    Friend WithEvents bufferedPicture8 As AppIconHolder
    Friend WithEvents bufferedPicture9 As AppIconHolder
    Friend WithEvents bufferedPicture10 As AppIconHolder
    Friend WithEvents bufferedLinkLabel3 As CommandButton
    Friend WithEvents bufferedLinkLabel1 As CommandButton
    Friend WithEvents pingWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents downWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents upWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents toolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents bufferedPicture11 As AppIconHolder
    Friend WithEvents speedTestBusyTimer As System.Windows.Forms.Timer
    Friend WithEvents notifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents aboutPanel As CommandButton2
    Friend WithEvents bufferedLabel1 As BufferLabel
    Friend WithEvents historyPanel As CommandButton2
    Friend WithEvents settingsPanel As CommandButton2
    Friend WithEvents helpPanel As CommandButton2
    Friend WithEvents resultPanel As CommandButton2
    Friend WithEvents bufferedLinkLabel2 As CommandButton
    Friend WithEvents serverStateIcon As AppIconHolder
    Friend WithEvents animatorTimer As System.Windows.Forms.Timer
    Friend WithEvents bufferedPicture7 As AppIconHolder
    Friend WithEvents bufferedLabel3 As BufferLabel
    Friend WithEvents bufferedLinkLabel5 As CommandButton
    Friend WithEvents bufferedPicture14 As AppIconHolder
    Friend WithEvents bufferedLabel2 As BufferLabel
    Friend WithEvents bufferedLinkLabel4 As CommandButton
    Friend WithEvents bufferedPicture13 As AppIconHolder
    Friend WithEvents bufferedPicture12 As AppIconHolder
    Friend WithEvents bufferedPicture15 As AppIconHolder
    Friend WithEvents bufferedLabel4 As BufferLabel
    Friend WithEvents bufferedPicture17 As AppIconHolder
    Friend WithEvents bufferedPanel3 As CommandButton2
    Friend WithEvents bufferedLabel5 As BufferLabel
    Friend WithEvents bufferedPicture16 As AppIconHolder
    Friend WithEvents bufferedLabel7 As BufferLabel
    Friend WithEvents bufferedLabel6 As BufferLabel
    Friend WithEvents bufferedPicture18 As AppIconHolder
    Friend WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents createAccountPanel As CommandButton2
    Friend WithEvents registerFirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents linkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents bufferedLinkLabel8 As CommandButton
    Friend WithEvents bufferedLinkLabel7 As CommandButton
    Friend WithEvents bufferedLinkLabel6 As CommandButton
    Friend WithEvents registerAcceptCheck As System.Windows.Forms.CheckBox
    Friend WithEvents registerPassAgainBox As System.Windows.Forms.TextBox
    Friend WithEvents registerPassBox As System.Windows.Forms.TextBox
    Friend WithEvents registerEmailBox As System.Windows.Forms.TextBox
    Friend WithEvents registerLastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents loginPassBox As System.Windows.Forms.TextBox
    Friend WithEvents loginEmailBox As System.Windows.Forms.TextBox
    Friend WithEvents bufferedLinkLabel9 As CommandButton
    Friend WithEvents bufferedLabel8 As BufferLabel
    Friend WithEvents bufferedPanel5 As CommandButton2
    Friend WithEvents bufferedLabel9 As BufferLabel
    Friend WithEvents bufferedLinkLabel10 As CommandButton
    Friend WithEvents bufferedPicture19 As AppIconHolder
    Friend WithEvents bufferedPanel10 As CommandButton2
    Friend WithEvents bufferedPicture22 As AppIconHolder
    Friend WithEvents bufferedPanel9 As CommandButton2
    Friend WithEvents bufferedPicture21 As AppIconHolder
    Friend WithEvents bufferedPanel7 As CommandButton2
    Friend WithEvents bufferedPicture20 As AppIconHolder
    Friend WithEvents errorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents bufferedPicture24 As AppIconHolder
    Friend WithEvents bufferedPanel11 As CommandButton2
    Friend WithEvents bufferedLabel26 As BufferLabel
    Friend WithEvents bufferedLabel27 As BufferLabel
    Friend WithEvents bufferedLabel28 As BufferLabel
    Friend WithEvents bufferedLabel29 As BufferLabel
    Friend WithEvents bufferedLabel30 As BufferLabel
    Friend WithEvents bufferedLabel31 As BufferLabel
    Friend WithEvents bufferedLabel32 As BufferLabel
    Friend WithEvents bufferedLabel33 As BufferLabel
    Friend WithEvents bufferedLabel20 As BufferLabel
    Friend WithEvents bufferedLabel21 As BufferLabel
    Friend WithEvents bufferedLabel22 As BufferLabel
    Friend WithEvents bufferedLabel23 As BufferLabel
    Friend WithEvents bufferedLabel24 As BufferLabel
    Friend WithEvents bufferedPicture25 As AppIconHolder
    Friend WithEvents bufferedLabel25 As BufferLabel
    Friend WithEvents bufferedLabel16 As BufferLabel
    Friend WithEvents bufferedLabel15 As BufferLabel
    Friend WithEvents bufferedLabel14 As BufferLabel
    Friend WithEvents bufferedLabel13 As BufferLabel
    Friend WithEvents bufferedLabel12 As BufferLabel
    Friend WithEvents bufferedPicture23 As AppIconHolder
    Friend WithEvents bufferedLabel11 As BufferLabel
    Friend WithEvents bufferedPanel12 As CommandButton2
    Friend WithEvents bufferedPanel13 As CommandButton2
    Friend WithEvents bufferedPanel14 As CommandButton2
    Friend WithEvents bufferedLabel10 As BufferLabel
    Friend WithEvents bufferedPanel15 As CommandButton2
    Friend WithEvents bufferedPanel18 As CommandButton2
    Friend WithEvents bufferedPanel19 As CommandButton2
    Friend WithEvents bufferedPicture27 As AppIconHolder
    Friend WithEvents bufferedLinkLabel13 As CommandButton
    Friend WithEvents bufferedPanel16 As CommandButton2
    Friend WithEvents bufferedPanel17 As CommandButton2
    Friend WithEvents bufferedPicture26 As AppIconHolder
    Friend WithEvents bufferedLinkLabel12 As CommandButton
    Friend WithEvents bufferedLinkLabel17 As CommandButton
    Friend WithEvents bufferedLinkLabel16 As CommandButton
    Friend WithEvents bufferedLinkLabel15 As CommandButton
    Friend WithEvents bufferedPanel23 As CommandButton2
    Friend WithEvents bufferedPanel26 As CommandButton2
    Friend WithEvents bufferedPicture29 As AppIconHolder
    Friend WithEvents bufferedLinkLabel11 As CommandButton
    Friend WithEvents bufferedPanel20 As CommandButton2
    Friend WithEvents bufferedPanel21 As CommandButton2
    Friend WithEvents bufferedPicture28 As AppIconHolder
    Friend WithEvents bufferedLinkLabel14 As CommandButton
    Friend WithEvents bufferedPanel22 As CommandButton2
    Friend WithEvents bufferedLabel18 As BufferLabel
    Friend WithEvents bufferedLinkLabel18 As CommandButton
    Friend WithEvents bufferedLabel17 As BufferLabel
    Friend WithEvents bufferedPicture30 As AppIconHolder
    Friend WithEvents label11 As System.Windows.Forms.Label
    Friend WithEvents label9 As System.Windows.Forms.Label
    Friend WithEvents label7 As System.Windows.Forms.Label
    Friend WithEvents label5 As System.Windows.Forms.Label
    Friend WithEvents bufferedLinkLabel19 As CommandButton
    Friend WithEvents label18 As System.Windows.Forms.Label
    Friend WithEvents label13 As System.Windows.Forms.Label
    Friend WithEvents bufferedPicture34 As AppIconHolder
    Friend WithEvents bufferedPicture33 As AppIconHolder
    Friend WithEvents bufferedPicture32 As AppIconHolder
    Friend WithEvents bufferedPicture31 As AppIconHolder
    Friend WithEvents bufferedPanel24 As CommandButton2
    Friend WithEvents bufferedPicture38 As AppIconHolder
    Friend WithEvents bufferedLabel35 As BufferLabel
    Friend WithEvents bufferedLabel36 As BufferLabel
    Friend WithEvents bufferedPicture39 As AppIconHolder
    Friend WithEvents bufferedPicture37 As AppIconHolder
    Friend WithEvents bufferedPicture36 As AppIconHolder
    Friend WithEvents bufferedLabel34 As BufferLabel
    Friend WithEvents bufferedLabel19 As BufferLabel
    Friend WithEvents bufferedPicture35 As AppIconHolder
    Friend WithEvents bufferedLabel38 As BufferLabel
    Friend WithEvents bufferedPicture41 As AppIconHolder
    Friend WithEvents bufferedPicture42 As AppIconHolder
    Friend WithEvents bufferedLabel39 As BufferLabel
    Friend WithEvents bufferedLabel40 As BufferLabel
    Friend WithEvents bufferedPicture43 As AppIconHolder
    Friend WithEvents bufferedPanel25 As CommandButton2
    Friend WithEvents bufferedLabel42 As BufferLabel
    Friend WithEvents bufferedPanel27 As CommandButton2
    Friend WithEvents bufferedPicture40 As AppIconHolder
    Friend WithEvents bufferedPanel28 As CommandButton2
    Friend WithEvents bufferedLabel37 As BufferLabel
    Friend WithEvents bufferedPanel29 As CommandButton2
    Friend WithEvents bufferedPicture44 As AppIconHolder
    Friend WithEvents bufferedLabel41 As BufferLabel
    Friend WithEvents bufferedLabel63 As BufferLabel
    Friend WithEvents bufferedLabel62 As BufferLabel
    Friend WithEvents bufferedLabel61 As BufferLabel
    Friend WithEvents bufferedPicture60 As AppIconHolder
    Friend WithEvents bufferedPanel38 As CommandButton2
    Friend WithEvents bufferedLabel55 As BufferLabel
    Friend WithEvents bufferedPanel39 As CommandButton2
    Friend WithEvents bufferedPicture55 As AppIconHolder
    Friend WithEvents bufferedLabel56 As BufferLabel
    Friend WithEvents bufferedPanel40 As CommandButton2
    Friend WithEvents bufferedLabel57 As BufferLabel
    Friend WithEvents bufferedPanel41 As CommandButton2
    Friend WithEvents bufferedPicture56 As AppIconHolder
    Friend WithEvents bufferedLabel58 As BufferLabel
    Friend WithEvents bufferedPicture57 As AppIconHolder
    Friend WithEvents bufferedPicture58 As AppIconHolder
    Friend WithEvents bufferedLabel59 As BufferLabel
    Friend WithEvents bufferedLabel60 As BufferLabel
    Friend WithEvents bufferedPicture59 As AppIconHolder
    Friend WithEvents bufferedPanel34 As CommandButton2
    Friend WithEvents bufferedLabel49 As BufferLabel
    Friend WithEvents bufferedPanel35 As CommandButton2
    Friend WithEvents bufferedPicture50 As AppIconHolder
    Friend WithEvents bufferedLabel50 As BufferLabel
    Friend WithEvents bufferedPanel36 As CommandButton2
    Friend WithEvents bufferedLabel51 As BufferLabel
    Friend WithEvents bufferedPanel37 As CommandButton2
    Friend WithEvents bufferedPicture51 As AppIconHolder
    Friend WithEvents bufferedLabel52 As BufferLabel
    Friend WithEvents bufferedPicture52 As AppIconHolder
    Friend WithEvents bufferedPicture53 As AppIconHolder
    Friend WithEvents bufferedLabel53 As BufferLabel
    Friend WithEvents bufferedLabel54 As BufferLabel
    Friend WithEvents bufferedPicture54 As AppIconHolder
    Friend WithEvents bufferedPanel30 As CommandButton2
    Friend WithEvents bufferedLabel43 As BufferLabel
    Friend WithEvents bufferedPanel31 As CommandButton2
    Friend WithEvents bufferedPicture45 As AppIconHolder
    Friend WithEvents bufferedLabel44 As BufferLabel
    Friend WithEvents bufferedPanel32 As CommandButton2
    Friend WithEvents bufferedLabel45 As BufferLabel
    Friend WithEvents bufferedPanel33 As CommandButton2
    Friend WithEvents bufferedPicture46 As AppIconHolder
    Friend WithEvents bufferedLabel46 As BufferLabel
    Friend WithEvents bufferedPicture47 As AppIconHolder
    Friend WithEvents bufferedPicture48 As AppIconHolder
    Friend WithEvents bufferedLabel47 As BufferLabel
    Friend WithEvents bufferedLabel48 As BufferLabel
    Friend WithEvents bufferedPicture49 As AppIconHolder
    Friend WithEvents bufferedLinkLabel21 As CommandButton
    Friend WithEvents bufferedPanel42 As CommandButton2
    Friend WithEvents bufferedPanel43 As CommandButton2
    Friend WithEvents bufferedPicture63 As AppIconHolder
    Friend WithEvents bufferedLinkLabel20 As CommandButton
    Friend WithEvents bufferedPicture62 As AppIconHolder
    Friend WithEvents bufferedPicture61 As AppIconHolder
    Friend WithEvents bufferedLabel67 As BufferLabel
    Friend WithEvents bufferedLabel66 As BufferLabel
    Friend WithEvents bufferedLabel65 As BufferLabel
    Friend WithEvents bufferedLabel64 As BufferLabel
    Friend WithEvents bufferedPicture67 As AppIconHolder
    Friend WithEvents bufferedPicture66 As AppIconHolder
    Friend WithEvents bufferedPicture65 As AppIconHolder
    Friend WithEvents bufferedPicture64 As AppIconHolder
    Friend WithEvents bufferedPanel44 As CommandButton2
    Friend WithEvents bufferedPanel45 As CommandButton2
    Friend WithEvents bufferedPicture68 As AppIconHolder
    Friend WithEvents bufferedLinkLabel22 As CommandButton
    Friend WithEvents bufferedLabel68 As BufferLabel
    Friend WithEvents bufferedLabel69 As BufferLabel
    Friend WithEvents bufferedLabel70 As BufferLabel
    Friend WithEvents bufferedLabel71 As BufferLabel
    Friend WithEvents bufferedPicture70 As AppIconHolder
    Friend WithEvents bufferedLabel76 As BufferLabel
    Friend WithEvents bufferedLabel75 As BufferLabel
    Friend WithEvents bufferedLabel74 As BufferLabel
    Friend WithEvents bufferedLabel73 As BufferLabel
    Friend WithEvents checkBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents textBox1 As System.Windows.Forms.TextBox
    Friend WithEvents bufferedLabel72 As BufferLabel
    Friend WithEvents bufferedPicture69 As AppIconHolder
    Friend WithEvents textBox3 As System.Windows.Forms.TextBox
    Friend WithEvents textBox2 As System.Windows.Forms.TextBox
    Friend WithEvents bufferedPanel46 As CommandButton2
    Friend WithEvents bufferedLinkLabel24 As CommandButton
    Friend WithEvents bufferedLinkLabel23 As CommandButton
    Friend WithEvents bufferedLinkLabel26 As CommandButton
    Friend WithEvents newSchedulePanel As CommandButton2
    Friend WithEvents bufferedLabel78 As BufferLabel
    Friend WithEvents bufferedLabel77 As BufferLabel
    Friend WithEvents textBox6 As System.Windows.Forms.TextBox
    Friend WithEvents textBox5 As System.Windows.Forms.TextBox
    Friend WithEvents textBox4 As System.Windows.Forms.TextBox
    Friend WithEvents textBox7 As System.Windows.Forms.TextBox
    Friend WithEvents bufferedPanel48 As CommandButton2
    Friend WithEvents radioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents radioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents radioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents bufferedPanel47 As CommandButton2
    Friend WithEvents radioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents radioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents radioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents bufferedLinkLabel25 As CommandButton
    Friend WithEvents bufferedLinkLabel27 As CommandButton
    Friend WithEvents bufferedLabel79 As BufferLabel
    Friend WithEvents bufferedLinkLabel28 As CommandButton
    Friend WithEvents baseTimer As System.Windows.Forms.Timer
    Friend WithEvents contextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents startTestMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents norlelorMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents exitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents trayNotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents trayLoaderTicker As System.Windows.Forms.Timer
    Friend WithEvents tempNotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents bufferedPanel49 As CommandButton2
    Friend WithEvents ratingStar5 As AppIconHolder
    Friend WithEvents label19 As System.Windows.Forms.Label
    Friend WithEvents ratingStar1 As AppIconHolder
    Friend WithEvents ratingStar2 As AppIconHolder
    Friend WithEvents ratingStar3 As AppIconHolder
    Friend WithEvents ratingStar4 As AppIconHolder
    Friend WithEvents serverRateDelayTimer As System.Windows.Forms.Timer
    Friend WithEvents bufferedPicture71 As AppIconHolder
    Friend WithEvents bufferedLabel80 As BufferLabel
    Friend WithEvents checkBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents bufferedPanel56 As CommandButton2
    Friend WithEvents bufferedLabel87 As BufferLabel
    Friend WithEvents bufferedPicture78 As AppIconHolder
    Friend WithEvents bufferedPanel55 As CommandButton2
    Friend WithEvents bufferedLabel86 As BufferLabel
    Friend WithEvents bufferedPicture77 As AppIconHolder
    Friend WithEvents bufferedPanel54 As CommandButton2
    Friend WithEvents bufferedLabel85 As BufferLabel
    Friend WithEvents bufferedPicture76 As AppIconHolder
    Friend WithEvents bufferedPanel53 As CommandButton2
    Friend WithEvents bufferedLabel84 As BufferLabel
    Friend WithEvents bufferedPicture75 As AppIconHolder
    Friend WithEvents bufferedPanel52 As CommandButton2
    Friend WithEvents bufferedLabel83 As BufferLabel
    Friend WithEvents bufferedPicture74 As AppIconHolder
    Friend WithEvents bufferedPanel51 As CommandButton2
    Friend WithEvents bufferedLabel82 As BufferLabel
    Friend WithEvents bufferedPicture73 As AppIconHolder
    Friend WithEvents bufferedPanel50 As CommandButton2
    Friend WithEvents bufferedLabel81 As BufferLabel
    Friend WithEvents bufferedPicture72 As AppIconHolder
    Friend WithEvents bufferedLinkLabel29 As CommandButton
    Friend WithEvents serverMakerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bufferedPanel57 As CommandButton2
    Friend WithEvents bufferedLabel88 As BufferLabel
    Friend WithEvents bufferedPanel58 As CommandButton2
    Friend WithEvents bufferedPicture79 As AppIconHolder
    Friend WithEvents bufferedPanel65 As CommandButton2
    Friend WithEvents bufferedLabel92 As BufferLabel
    Friend WithEvents bufferedPanel66 As CommandButton2
    Friend WithEvents bufferedPicture83 As AppIconHolder
    Friend WithEvents bufferedPicture87 As AppIconHolder
    Friend WithEvents bufferedPanel59 As CommandButton2
    Friend WithEvents bufferedLabel89 As BufferLabel
    Friend WithEvents bufferedPicture86 As AppIconHolder
    Friend WithEvents bufferedPanel60 As CommandButton2
    Friend WithEvents bufferedPicture80 As AppIconHolder
    Friend WithEvents bufferedPanel61 As CommandButton2
    Friend WithEvents bufferedLabel90 As BufferLabel
    Friend WithEvents bufferedPicture85 As AppIconHolder
    Friend WithEvents bufferedPanel62 As CommandButton2
    Friend WithEvents bufferedPicture81 As AppIconHolder
    Friend WithEvents bufferedPanel63 As CommandButton2
    Friend WithEvents bufferedLabel91 As BufferLabel
    Friend WithEvents bufferedPicture84 As AppIconHolder
    Friend WithEvents bufferedPanel64 As CommandButton2
    Friend WithEvents bufferedPicture82 As AppIconHolder

    Private _dragStartPoint As Point
    Private _dragging As Boolean
    Private _cachedState As Object
    Private _allowClose As Boolean
    Private _backgroundBitmap As Bitmap
    Private _activeIcon As Object
    Private _cachedItem2 As Object
    Private _cachedItem3 As Object
    Private _bodyText As Object
    Private _cachedItem5 As Object
    Private _cachedItem6 As Object
    Private _cachedItem7 As Object
    Private _cachedItem8 As Object
    Private _cachedItem9 As Object
    Private _cachedItem10 As Object
    Private _cachedItem11 As Object
    Private _cachedItem12 As Object
    Private _buttonOneText As Object
    Private _buttonTwoText As Object
    Private _buttonThreeText As Object
    Private _buttonIcon As Object
    Private _cachedItem17 As Object
    Private _cachedItem18 As Object
    Private _cachedItem19 As Object
    Private _cachedItem20 As Object
    Private _isTestRunning As Boolean
    Private _downloadUrl As String
    Private _downloadPath As String
    Private _testWorker As System.ComponentModel.BackgroundWorker
    Private _popup As RunState
    Private _pingSamples As Integer
    Private _downloadPhase As Integer
    Private _uploadPhase As Integer
    Private _pingResultText As String
    Private _downloadResultText As String
    Private _retryCount As Integer
    Private _isRunning As Boolean
    Private _gaugeLevel As Integer
    Private _sampleIndex As Integer
    Private _computedSpeed As Integer
    Private _bytesTotal As Long
    Private _lastMousePoint As Point
    Private LastLabel As Object
    Private _historyItems As Collection
    Private _isCancelled As Boolean
    Private _serverWorker As System.ComponentModel.BackgroundWorker
    Private ConfigPath As String
    Private _isUploading As Boolean
    Private _isDownloading As Boolean
    Private _isEnabled As Boolean
    Private _selectedHistoryItem As ListViewItem
    Private _isBusy2 As Boolean
    Private _uploadBytes As Long
    Private _downloadBytes As Long
    Private _peakUpload As Long
    Private _totalBytes As Long
    Private _currentServerUrl As String
    Private _progressPercent As Integer
    Private _accountToken As String
    Private _isRegistering As Boolean
    Private _isBusy As Boolean
    Private _selectedTabIndex As Integer
End Class
