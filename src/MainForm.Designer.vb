<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.panelHost = New System.Windows.Forms.Panel()
        Me.picPaste = New System.Windows.Forms.PictureBox()
        Me.picCopy = New System.Windows.Forms.PictureBox()
        Me.lblError = New System.Windows.Forms.Label()
        Me.lblDpiForm = New System.Windows.Forms.Label()
        Me.btnDownLoadFileRemote = New System.Windows.Forms.Button()
        Me.btnSendToHost = New System.Windows.Forms.Button()
        Me.txtPCNumber = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbQualityHigh = New System.Windows.Forms.RadioButton()
        Me.rbQualityMedium = New System.Windows.Forms.RadioButton()
        Me.rbQualityLow = New System.Windows.Forms.RadioButton()
        Me.btnSendClipboardFilesToViewer = New System.Windows.Forms.Button()
        Me.btnPasteFromViewer = New System.Windows.Forms.Button()
        Me.btnHostBrowseFolder = New System.Windows.Forms.Button()
        Me.txtHostSaveFolder = New System.Windows.Forms.TextBox()
        Me.lblHostSaveFolder = New System.Windows.Forms.Label()
        Me.btnStopSharing = New System.Windows.Forms.Button()
        Me.btnStartSharing = New System.Windows.Forms.Button()
        Me.lblYourID = New System.Windows.Forms.Label()
        Me.lblYourIDCaption = New System.Windows.Forms.Label()
        Me.lblHostTitle = New System.Windows.Forms.Label()
        Me.btnShowPopup = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.chClipboard = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnRemoteClientVisible = New System.Windows.Forms.Button()
        Me.panelViewer = New System.Windows.Forms.Panel()
        Me.picRefreshConnection = New System.Windows.Forms.PictureBox()
        Me.lstConnection = New System.Windows.Forms.ListBox()
        Me.lblDpi = New System.Windows.Forms.Label()
        Me.picRefresh = New System.Windows.Forms.PictureBox()
        Me.btnSendClipboardFilesToHost = New System.Windows.Forms.Button()
        Me.btnPasteFromHost = New System.Windows.Forms.Button()
        Me.btnSendFileToHost = New System.Windows.Forms.Button()
        Me.btnDisconnect = New System.Windows.Forms.Button()
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.txtRemoteID = New System.Windows.Forms.TextBox()
        Me.lblRemoteIDCaption = New System.Windows.Forms.Label()
        Me.lblViewerTitle = New System.Windows.Forms.Label()
        Me.txtRelayPort = New System.Windows.Forms.TextBox()
        Me.txtRelayIP = New System.Windows.Forms.TextBox()
        Me.lblRelayPortCaption = New System.Windows.Forms.Label()
        Me.lblRelayIPCaption = New System.Windows.Forms.Label()
        Me.panelChat = New System.Windows.Forms.Panel()
        Me.txtChatLog = New System.Windows.Forms.TextBox()
        Me.txtChat = New System.Windows.Forms.TextBox()
        Me.btnChatSend = New System.Windows.Forms.Button()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.pnUsers = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSharh = New System.Windows.Forms.TextBox()
        Me.cmbServer = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNameMoshtari = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.panelSetting = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnLastDownload = New System.Windows.Forms.Panel()
        Me.txtSharheDownLoad = New System.Windows.Forms.TextBox()
        Me.btnLastFile = New System.Windows.Forms.Button()
        Me.pnSendFile = New System.Windows.Forms.Panel()
        Me.txtPass = New System.Windows.Forms.TextBox()
        Me.lblFileName = New System.Windows.Forms.Label()
        Me.btnSendSupport = New System.Windows.Forms.Button()
        Me.txtSharhUpload = New System.Windows.Forms.TextBox()
        Me.txtAdress = New System.Windows.Forms.TextBox()
        Me.btnBackuPath = New System.Windows.Forms.Button()
        Me.pnDownload = New System.Windows.Forms.Panel()
        Me.txtAdressDownload = New System.Windows.Forms.TextBox()
        Me.btnSql2019 = New System.Windows.Forms.Button()
        Me.btnSql2014 = New System.Windows.Forms.Button()
        Me.btnBelnenoManagement = New System.Windows.Forms.Button()
        Me.btnInstallRobot = New System.Windows.Forms.Button()
        Me.lblPercent = New System.Windows.Forms.Label()
        Me.btnInstallBelneno = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.timClipBoard = New System.Windows.Forms.Timer(Me.components)
        Me.timStartAuto = New System.Windows.Forms.Timer(Me.components)
        Me.timRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.timGetDpi = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.timpopup = New System.Windows.Forms.Timer(Me.components)
        Me.panelHost.SuspendLayout()
        CType(Me.picPaste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCopy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelViewer.SuspendLayout()
        CType(Me.picRefreshConnection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRefresh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelChat.SuspendLayout()
        Me.pnUsers.SuspendLayout()
        Me.panelSetting.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnLastDownload.SuspendLayout()
        Me.pnSendFile.SuspendLayout()
        Me.pnDownload.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelHost
        '
        Me.panelHost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panelHost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelHost.Controls.Add(Me.picPaste)
        Me.panelHost.Controls.Add(Me.picCopy)
        Me.panelHost.Controls.Add(Me.lblError)
        Me.panelHost.Controls.Add(Me.lblDpiForm)
        Me.panelHost.Controls.Add(Me.btnDownLoadFileRemote)
        Me.panelHost.Controls.Add(Me.btnSendToHost)
        Me.panelHost.Controls.Add(Me.txtPCNumber)
        Me.panelHost.Controls.Add(Me.Label4)
        Me.panelHost.Controls.Add(Me.Label1)
        Me.panelHost.Controls.Add(Me.rbQualityHigh)
        Me.panelHost.Controls.Add(Me.rbQualityMedium)
        Me.panelHost.Controls.Add(Me.rbQualityLow)
        Me.panelHost.Controls.Add(Me.btnSendClipboardFilesToViewer)
        Me.panelHost.Controls.Add(Me.btnPasteFromViewer)
        Me.panelHost.Controls.Add(Me.btnHostBrowseFolder)
        Me.panelHost.Controls.Add(Me.txtHostSaveFolder)
        Me.panelHost.Controls.Add(Me.lblHostSaveFolder)
        Me.panelHost.Controls.Add(Me.btnStopSharing)
        Me.panelHost.Controls.Add(Me.btnStartSharing)
        Me.panelHost.Controls.Add(Me.lblYourID)
        Me.panelHost.Controls.Add(Me.lblYourIDCaption)
        Me.panelHost.Controls.Add(Me.lblHostTitle)
        Me.panelHost.Location = New System.Drawing.Point(6, 5)
        Me.panelHost.Name = "panelHost"
        Me.panelHost.Size = New System.Drawing.Size(297, 131)
        Me.panelHost.TabIndex = 0
        '
        'picPaste
        '
        Me.picPaste.Image = CType(resources.GetObject("picPaste.Image"), System.Drawing.Image)
        Me.picPaste.Location = New System.Drawing.Point(117, 10)
        Me.picPaste.Name = "picPaste"
        Me.picPaste.Size = New System.Drawing.Size(26, 30)
        Me.picPaste.TabIndex = 289
        Me.picPaste.TabStop = False
        '
        'picCopy
        '
        Me.picCopy.Image = CType(resources.GetObject("picCopy.Image"), System.Drawing.Image)
        Me.picCopy.Location = New System.Drawing.Point(149, 10)
        Me.picCopy.Name = "picCopy"
        Me.picCopy.Size = New System.Drawing.Size(26, 30)
        Me.picCopy.TabIndex = 288
        Me.picCopy.TabStop = False
        '
        'lblError
        '
        Me.lblError.AutoSize = True
        Me.lblError.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblError.ForeColor = System.Drawing.Color.Salmon
        Me.lblError.Location = New System.Drawing.Point(141, 10)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(0, 19)
        Me.lblError.TabIndex = 287
        '
        'lblDpiForm
        '
        Me.lblDpiForm.AutoSize = True
        Me.lblDpiForm.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblDpiForm.ForeColor = System.Drawing.Color.White
        Me.lblDpiForm.Location = New System.Drawing.Point(252, 0)
        Me.lblDpiForm.Name = "lblDpiForm"
        Me.lblDpiForm.Size = New System.Drawing.Size(18, 19)
        Me.lblDpiForm.TabIndex = 286
        Me.lblDpiForm.Text = "0"
        '
        'btnDownLoadFileRemote
        '
        Me.btnDownLoadFileRemote.BackColor = System.Drawing.Color.White
        Me.btnDownLoadFileRemote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDownLoadFileRemote.ForeColor = System.Drawing.Color.DimGray
        Me.btnDownLoadFileRemote.Location = New System.Drawing.Point(15, 105)
        Me.btnDownLoadFileRemote.Name = "btnDownLoadFileRemote"
        Me.btnDownLoadFileRemote.Size = New System.Drawing.Size(128, 23)
        Me.btnDownLoadFileRemote.TabIndex = 24
        Me.btnDownLoadFileRemote.Text = "دانلود فایل ریموت"
        Me.btnDownLoadFileRemote.UseVisualStyleBackColor = False
        '
        'btnSendToHost
        '
        Me.btnSendToHost.BackColor = System.Drawing.Color.White
        Me.btnSendToHost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendToHost.ForeColor = System.Drawing.Color.DimGray
        Me.btnSendToHost.Location = New System.Drawing.Point(152, 105)
        Me.btnSendToHost.Name = "btnSendToHost"
        Me.btnSendToHost.Size = New System.Drawing.Size(128, 23)
        Me.btnSendToHost.TabIndex = 23
        Me.btnSendToHost.Text = "ارسال فایل به ریموت"
        Me.btnSendToHost.UseVisualStyleBackColor = False
        '
        'txtPCNumber
        '
        Me.txtPCNumber.Location = New System.Drawing.Point(237, 43)
        Me.txtPCNumber.Name = "txtPCNumber"
        Me.txtPCNumber.ReadOnly = True
        Me.txtPCNumber.Size = New System.Drawing.Size(48, 21)
        Me.txtPCNumber.TabIndex = 18
        Me.txtPCNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(221, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "شماره کامپیوتر"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(213, 212)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "کیفیت تصویر"
        Me.Label1.Visible = False
        '
        'rbQualityHigh
        '
        Me.rbQualityHigh.AutoSize = True
        Me.rbQualityHigh.Location = New System.Drawing.Point(165, 210)
        Me.rbQualityHigh.Name = "rbQualityHigh"
        Me.rbQualityHigh.Size = New System.Drawing.Size(38, 17)
        Me.rbQualityHigh.TabIndex = 12
        Me.rbQualityHigh.TabStop = True
        Me.rbQualityHigh.Text = "بالا"
        Me.rbQualityHigh.UseVisualStyleBackColor = True
        Me.rbQualityHigh.Visible = False
        '
        'rbQualityMedium
        '
        Me.rbQualityMedium.AutoSize = True
        Me.rbQualityMedium.Checked = True
        Me.rbQualityMedium.Location = New System.Drawing.Point(80, 210)
        Me.rbQualityMedium.Name = "rbQualityMedium"
        Me.rbQualityMedium.Size = New System.Drawing.Size(59, 17)
        Me.rbQualityMedium.TabIndex = 11
        Me.rbQualityMedium.TabStop = True
        Me.rbQualityMedium.Text = "متوسط"
        Me.rbQualityMedium.UseVisualStyleBackColor = True
        Me.rbQualityMedium.Visible = False
        '
        'rbQualityLow
        '
        Me.rbQualityLow.AutoSize = True
        Me.rbQualityLow.Location = New System.Drawing.Point(15, 210)
        Me.rbQualityLow.Name = "rbQualityLow"
        Me.rbQualityLow.Size = New System.Drawing.Size(46, 17)
        Me.rbQualityLow.TabIndex = 10
        Me.rbQualityLow.TabStop = True
        Me.rbQualityLow.Text = "پایین"
        Me.rbQualityLow.UseVisualStyleBackColor = True
        Me.rbQualityLow.Visible = False
        '
        'btnSendClipboardFilesToViewer
        '
        Me.btnSendClipboardFilesToViewer.BackColor = System.Drawing.Color.White
        Me.btnSendClipboardFilesToViewer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendClipboardFilesToViewer.Location = New System.Drawing.Point(160, 175)
        Me.btnSendClipboardFilesToViewer.Name = "btnSendClipboardFilesToViewer"
        Me.btnSendClipboardFilesToViewer.Size = New System.Drawing.Size(160, 27)
        Me.btnSendClipboardFilesToViewer.TabIndex = 9
        Me.btnSendClipboardFilesToViewer.Text = "Send Clipboard Files"
        Me.btnSendClipboardFilesToViewer.UseVisualStyleBackColor = False
        Me.btnSendClipboardFilesToViewer.Visible = False
        '
        'btnPasteFromViewer
        '
        Me.btnPasteFromViewer.BackColor = System.Drawing.Color.White
        Me.btnPasteFromViewer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPasteFromViewer.Location = New System.Drawing.Point(15, 175)
        Me.btnPasteFromViewer.Name = "btnPasteFromViewer"
        Me.btnPasteFromViewer.Size = New System.Drawing.Size(135, 27)
        Me.btnPasteFromViewer.TabIndex = 8
        Me.btnPasteFromViewer.Text = "Paste from Viewer"
        Me.btnPasteFromViewer.UseVisualStyleBackColor = False
        Me.btnPasteFromViewer.Visible = False
        '
        'btnHostBrowseFolder
        '
        Me.btnHostBrowseFolder.Location = New System.Drawing.Point(250, 138)
        Me.btnHostBrowseFolder.Name = "btnHostBrowseFolder"
        Me.btnHostBrowseFolder.Size = New System.Drawing.Size(30, 23)
        Me.btnHostBrowseFolder.TabIndex = 7
        Me.btnHostBrowseFolder.Text = "..."
        Me.btnHostBrowseFolder.UseVisualStyleBackColor = True
        Me.btnHostBrowseFolder.Visible = False
        '
        'txtHostSaveFolder
        '
        Me.txtHostSaveFolder.Location = New System.Drawing.Point(15, 140)
        Me.txtHostSaveFolder.Name = "txtHostSaveFolder"
        Me.txtHostSaveFolder.Size = New System.Drawing.Size(230, 21)
        Me.txtHostSaveFolder.TabIndex = 6
        Me.txtHostSaveFolder.Visible = False
        '
        'lblHostSaveFolder
        '
        Me.lblHostSaveFolder.AutoSize = True
        Me.lblHostSaveFolder.Location = New System.Drawing.Point(15, 130)
        Me.lblHostSaveFolder.Name = "lblHostSaveFolder"
        Me.lblHostSaveFolder.Size = New System.Drawing.Size(67, 13)
        Me.lblHostSaveFolder.TabIndex = 5
        Me.lblHostSaveFolder.Text = "مسیر ذخیره:"
        Me.lblHostSaveFolder.Visible = False
        '
        'btnStopSharing
        '
        Me.btnStopSharing.BackColor = System.Drawing.Color.DimGray
        Me.btnStopSharing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStopSharing.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnStopSharing.Location = New System.Drawing.Point(145, 70)
        Me.btnStopSharing.Name = "btnStopSharing"
        Me.btnStopSharing.Size = New System.Drawing.Size(80, 27)
        Me.btnStopSharing.TabIndex = 4
        Me.btnStopSharing.Text = "توقف اتصال"
        Me.btnStopSharing.UseVisualStyleBackColor = False
        '
        'btnStartSharing
        '
        Me.btnStartSharing.BackColor = System.Drawing.Color.White
        Me.btnStartSharing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStartSharing.ForeColor = System.Drawing.Color.DimGray
        Me.btnStartSharing.Location = New System.Drawing.Point(15, 70)
        Me.btnStartSharing.Name = "btnStartSharing"
        Me.btnStartSharing.Size = New System.Drawing.Size(120, 27)
        Me.btnStartSharing.TabIndex = 3
        Me.btnStartSharing.Text = "اجازه اتصال"
        Me.btnStartSharing.UseVisualStyleBackColor = False
        '
        'lblYourID
        '
        Me.lblYourID.AutoSize = True
        Me.lblYourID.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblYourID.ForeColor = System.Drawing.Color.White
        Me.lblYourID.Location = New System.Drawing.Point(80, 42)
        Me.lblYourID.Name = "lblYourID"
        Me.lblYourID.Size = New System.Drawing.Size(45, 19)
        Me.lblYourID.TabIndex = 2
        Me.lblYourID.Text = "----"
        '
        'lblYourIDCaption
        '
        Me.lblYourIDCaption.AutoSize = True
        Me.lblYourIDCaption.ForeColor = System.Drawing.Color.DimGray
        Me.lblYourIDCaption.Location = New System.Drawing.Point(15, 45)
        Me.lblYourIDCaption.Name = "lblYourIDCaption"
        Me.lblYourIDCaption.Size = New System.Drawing.Size(62, 13)
        Me.lblYourIDCaption.TabIndex = 1
        Me.lblYourIDCaption.Text = "آی دی شما"
        '
        'lblHostTitle
        '
        Me.lblHostTitle.AutoSize = True
        Me.lblHostTitle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblHostTitle.ForeColor = System.Drawing.Color.DimGray
        Me.lblHostTitle.Location = New System.Drawing.Point(15, 19)
        Me.lblHostTitle.Name = "lblHostTitle"
        Me.lblHostTitle.Size = New System.Drawing.Size(91, 21)
        Me.lblHostTitle.TabIndex = 0
        Me.lblHostTitle.Text = "کامپیوتر شما"
        '
        'btnShowPopup
        '
        Me.btnShowPopup.BackColor = System.Drawing.Color.White
        Me.btnShowPopup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowPopup.ForeColor = System.Drawing.Color.DimGray
        Me.btnShowPopup.Location = New System.Drawing.Point(49, 266)
        Me.btnShowPopup.Name = "btnShowPopup"
        Me.btnShowPopup.Size = New System.Drawing.Size(100, 27)
        Me.btnShowPopup.TabIndex = 24
        Me.btnShowPopup.Text = "اتصال"
        Me.btnShowPopup.UseVisualStyleBackColor = False
        Me.btnShowPopup.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(40, 1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(33, 35)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 291
        Me.PictureBox2.TabStop = False
        '
        'chClipboard
        '
        Me.chClipboard.AutoSize = True
        Me.chClipboard.Location = New System.Drawing.Point(19, 67)
        Me.chClipboard.Name = "chClipboard"
        Me.chClipboard.Size = New System.Drawing.Size(65, 17)
        Me.chClipboard.TabIndex = 19
        Me.chClipboard.Text = "کلیپ برد"
        Me.chClipboard.UseVisualStyleBackColor = True
        Me.chClipboard.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(7, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(33, 35)
        Me.PictureBox1.TabIndex = 290
        Me.PictureBox1.TabStop = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(11, 84)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(128, 23)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "فعالسازی دانلود فایل"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(11, 33)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 23)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "فعالسازی آپلود فایل"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(145, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 27)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "فعالسازی اتصالات  کاربر"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnRemoteClientVisible
        '
        Me.btnRemoteClientVisible.BackColor = System.Drawing.Color.White
        Me.btnRemoteClientVisible.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemoteClientVisible.ForeColor = System.Drawing.Color.Black
        Me.btnRemoteClientVisible.Location = New System.Drawing.Point(11, 8)
        Me.btnRemoteClientVisible.Name = "btnRemoteClientVisible"
        Me.btnRemoteClientVisible.Size = New System.Drawing.Size(128, 23)
        Me.btnRemoteClientVisible.TabIndex = 14
        Me.btnRemoteClientVisible.Text = "فعالسازی ریموت کاربر"
        Me.btnRemoteClientVisible.UseVisualStyleBackColor = False
        '
        'panelViewer
        '
        Me.panelViewer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.panelViewer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelViewer.Controls.Add(Me.picRefreshConnection)
        Me.panelViewer.Controls.Add(Me.lstConnection)
        Me.panelViewer.Controls.Add(Me.lblDpi)
        Me.panelViewer.Controls.Add(Me.picRefresh)
        Me.panelViewer.Controls.Add(Me.btnSendClipboardFilesToHost)
        Me.panelViewer.Controls.Add(Me.btnPasteFromHost)
        Me.panelViewer.Controls.Add(Me.btnSendFileToHost)
        Me.panelViewer.Controls.Add(Me.btnDisconnect)
        Me.panelViewer.Controls.Add(Me.btnConnect)
        Me.panelViewer.Controls.Add(Me.txtRemoteID)
        Me.panelViewer.Controls.Add(Me.lblRemoteIDCaption)
        Me.panelViewer.Controls.Add(Me.lblViewerTitle)
        Me.panelViewer.Location = New System.Drawing.Point(309, 5)
        Me.panelViewer.Name = "panelViewer"
        Me.panelViewer.Size = New System.Drawing.Size(436, 131)
        Me.panelViewer.TabIndex = 1
        Me.panelViewer.Visible = False
        '
        'picRefreshConnection
        '
        Me.picRefreshConnection.BackColor = System.Drawing.Color.Transparent
        Me.picRefreshConnection.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picRefreshConnection.Image = CType(resources.GetObject("picRefreshConnection.Image"), System.Drawing.Image)
        Me.picRefreshConnection.Location = New System.Drawing.Point(396, 0)
        Me.picRefreshConnection.Name = "picRefreshConnection"
        Me.picRefreshConnection.Size = New System.Drawing.Size(27, 25)
        Me.picRefreshConnection.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRefreshConnection.TabIndex = 287
        Me.picRefreshConnection.TabStop = False
        '
        'lstConnection
        '
        Me.lstConnection.FormattingEnabled = True
        Me.lstConnection.Location = New System.Drawing.Point(290, 30)
        Me.lstConnection.Name = "lstConnection"
        Me.lstConnection.Size = New System.Drawing.Size(132, 95)
        Me.lstConnection.TabIndex = 286
        '
        'lblDpi
        '
        Me.lblDpi.AutoSize = True
        Me.lblDpi.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblDpi.ForeColor = System.Drawing.Color.White
        Me.lblDpi.Location = New System.Drawing.Point(310, 3)
        Me.lblDpi.Name = "lblDpi"
        Me.lblDpi.Size = New System.Drawing.Size(18, 19)
        Me.lblDpi.TabIndex = 285
        Me.lblDpi.Text = "0"
        '
        'picRefresh
        '
        Me.picRefresh.BackColor = System.Drawing.Color.Transparent
        Me.picRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picRefresh.Image = CType(resources.GetObject("picRefresh.Image"), System.Drawing.Image)
        Me.picRefresh.Location = New System.Drawing.Point(235, 82)
        Me.picRefresh.Name = "picRefresh"
        Me.picRefresh.Size = New System.Drawing.Size(27, 25)
        Me.picRefresh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRefresh.TabIndex = 284
        Me.picRefresh.TabStop = False
        '
        'btnSendClipboardFilesToHost
        '
        Me.btnSendClipboardFilesToHost.BackColor = System.Drawing.Color.White
        Me.btnSendClipboardFilesToHost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendClipboardFilesToHost.Location = New System.Drawing.Point(15, 180)
        Me.btnSendClipboardFilesToHost.Name = "btnSendClipboardFilesToHost"
        Me.btnSendClipboardFilesToHost.Size = New System.Drawing.Size(230, 27)
        Me.btnSendClipboardFilesToHost.TabIndex = 11
        Me.btnSendClipboardFilesToHost.Text = "Send Clipboard Files"
        Me.btnSendClipboardFilesToHost.UseVisualStyleBackColor = False
        Me.btnSendClipboardFilesToHost.Visible = False
        '
        'btnPasteFromHost
        '
        Me.btnPasteFromHost.BackColor = System.Drawing.Color.White
        Me.btnPasteFromHost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPasteFromHost.Location = New System.Drawing.Point(125, 145)
        Me.btnPasteFromHost.Name = "btnPasteFromHost"
        Me.btnPasteFromHost.Size = New System.Drawing.Size(120, 27)
        Me.btnPasteFromHost.TabIndex = 10
        Me.btnPasteFromHost.Text = "Paste from Host"
        Me.btnPasteFromHost.UseVisualStyleBackColor = False
        Me.btnPasteFromHost.Visible = False
        '
        'btnSendFileToHost
        '
        Me.btnSendFileToHost.BackColor = System.Drawing.Color.White
        Me.btnSendFileToHost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendFileToHost.Location = New System.Drawing.Point(15, 145)
        Me.btnSendFileToHost.Name = "btnSendFileToHost"
        Me.btnSendFileToHost.Size = New System.Drawing.Size(100, 27)
        Me.btnSendFileToHost.TabIndex = 9
        Me.btnSendFileToHost.Text = "Send File"
        Me.btnSendFileToHost.UseVisualStyleBackColor = False
        Me.btnSendFileToHost.Visible = False
        '
        'btnDisconnect
        '
        Me.btnDisconnect.BackColor = System.Drawing.Color.DimGray
        Me.btnDisconnect.Enabled = False
        Me.btnDisconnect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDisconnect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDisconnect.Location = New System.Drawing.Point(129, 80)
        Me.btnDisconnect.Name = "btnDisconnect"
        Me.btnDisconnect.Size = New System.Drawing.Size(100, 27)
        Me.btnDisconnect.TabIndex = 8
        Me.btnDisconnect.Text = "قطع اتصال"
        Me.btnDisconnect.UseVisualStyleBackColor = False
        '
        'btnConnect
        '
        Me.btnConnect.BackColor = System.Drawing.Color.White
        Me.btnConnect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConnect.ForeColor = System.Drawing.Color.DimGray
        Me.btnConnect.Location = New System.Drawing.Point(19, 80)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(100, 27)
        Me.btnConnect.TabIndex = 7
        Me.btnConnect.Text = "اتصال"
        Me.btnConnect.UseVisualStyleBackColor = False
        '
        'txtRemoteID
        '
        Me.txtRemoteID.Location = New System.Drawing.Point(100, 40)
        Me.txtRemoteID.Name = "txtRemoteID"
        Me.txtRemoteID.Size = New System.Drawing.Size(120, 21)
        Me.txtRemoteID.TabIndex = 2
        '
        'lblRemoteIDCaption
        '
        Me.lblRemoteIDCaption.AutoSize = True
        Me.lblRemoteIDCaption.ForeColor = System.Drawing.Color.DimGray
        Me.lblRemoteIDCaption.Location = New System.Drawing.Point(15, 45)
        Me.lblRemoteIDCaption.Name = "lblRemoteIDCaption"
        Me.lblRemoteIDCaption.Size = New System.Drawing.Size(69, 13)
        Me.lblRemoteIDCaption.TabIndex = 1
        Me.lblRemoteIDCaption.Text = "آی دی ریموت"
        '
        'lblViewerTitle
        '
        Me.lblViewerTitle.AutoSize = True
        Me.lblViewerTitle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblViewerTitle.ForeColor = System.Drawing.Color.DimGray
        Me.lblViewerTitle.Location = New System.Drawing.Point(15, 10)
        Me.lblViewerTitle.Name = "lblViewerTitle"
        Me.lblViewerTitle.Size = New System.Drawing.Size(110, 21)
        Me.lblViewerTitle.TabIndex = 0
        Me.lblViewerTitle.Text = "کامپیوتر ریموت"
        '
        'txtRelayPort
        '
        Me.txtRelayPort.Location = New System.Drawing.Point(459, 7)
        Me.txtRelayPort.Name = "txtRelayPort"
        Me.txtRelayPort.Size = New System.Drawing.Size(40, 21)
        Me.txtRelayPort.TabIndex = 6
        Me.txtRelayPort.Text = "9500"
        '
        'txtRelayIP
        '
        Me.txtRelayIP.Location = New System.Drawing.Point(251, 7)
        Me.txtRelayIP.Name = "txtRelayIP"
        Me.txtRelayIP.Size = New System.Drawing.Size(150, 21)
        Me.txtRelayIP.TabIndex = 4
        '
        'lblRelayPortCaption
        '
        Me.lblRelayPortCaption.AutoSize = True
        Me.lblRelayPortCaption.Location = New System.Drawing.Point(419, 11)
        Me.lblRelayPortCaption.Name = "lblRelayPortCaption"
        Me.lblRelayPortCaption.Size = New System.Drawing.Size(31, 13)
        Me.lblRelayPortCaption.TabIndex = 5
        Me.lblRelayPortCaption.Text = "Port:"
        '
        'lblRelayIPCaption
        '
        Me.lblRelayIPCaption.AutoSize = True
        Me.lblRelayIPCaption.Location = New System.Drawing.Point(194, 11)
        Me.lblRelayIPCaption.Name = "lblRelayIPCaption"
        Me.lblRelayIPCaption.Size = New System.Drawing.Size(51, 13)
        Me.lblRelayIPCaption.TabIndex = 3
        Me.lblRelayIPCaption.Text = "Relay IP:"
        '
        'panelChat
        '
        Me.panelChat.BackColor = System.Drawing.Color.Black
        Me.panelChat.Controls.Add(Me.txtChatLog)
        Me.panelChat.Controls.Add(Me.txtChat)
        Me.panelChat.Controls.Add(Me.btnChatSend)
        Me.panelChat.Dock = System.Windows.Forms.DockStyle.Right
        Me.panelChat.Location = New System.Drawing.Point(777, 0)
        Me.panelChat.Name = "panelChat"
        Me.panelChat.Size = New System.Drawing.Size(231, 267)
        Me.panelChat.TabIndex = 2
        '
        'txtChatLog
        '
        Me.txtChatLog.BackColor = System.Drawing.Color.White
        Me.txtChatLog.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtChatLog.ForeColor = System.Drawing.Color.Black
        Me.txtChatLog.Location = New System.Drawing.Point(0, 0)
        Me.txtChatLog.Multiline = True
        Me.txtChatLog.Name = "txtChatLog"
        Me.txtChatLog.ReadOnly = True
        Me.txtChatLog.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtChatLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtChatLog.Size = New System.Drawing.Size(231, 195)
        Me.txtChatLog.TabIndex = 2
        '
        'txtChat
        '
        Me.txtChat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtChat.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtChat.Location = New System.Drawing.Point(0, 195)
        Me.txtChat.Multiline = True
        Me.txtChat.Name = "txtChat"
        Me.txtChat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtChat.Size = New System.Drawing.Size(231, 42)
        Me.txtChat.TabIndex = 1
        '
        'btnChatSend
        '
        Me.btnChatSend.BackColor = System.Drawing.Color.White
        Me.btnChatSend.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnChatSend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChatSend.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnChatSend.Location = New System.Drawing.Point(0, 237)
        Me.btnChatSend.Name = "btnChatSend"
        Me.btnChatSend.Size = New System.Drawing.Size(231, 30)
        Me.btnChatSend.TabIndex = 0
        Me.btnChatSend.Text = "ارسال پیام"
        Me.btnChatSend.UseVisualStyleBackColor = False
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.DimGray
        Me.lblStatus.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblStatus.Location = New System.Drawing.Point(0, 267)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblStatus.Size = New System.Drawing.Size(1008, 26)
        Me.lblStatus.TabIndex = 3
        Me.lblStatus.Text = "آماده"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnUsers
        '
        Me.pnUsers.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnUsers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnUsers.Controls.Add(Me.Button4)
        Me.pnUsers.Controls.Add(Me.Label2)
        Me.pnUsers.Controls.Add(Me.Button3)
        Me.pnUsers.Controls.Add(Me.txtSharh)
        Me.pnUsers.Controls.Add(Me.cmbServer)
        Me.pnUsers.Controls.Add(Me.Button2)
        Me.pnUsers.Controls.Add(Me.Label3)
        Me.pnUsers.Controls.Add(Me.txtNameMoshtari)
        Me.pnUsers.Controls.Add(Me.Label7)
        Me.pnUsers.Controls.Add(Me.Button1)
        Me.pnUsers.Controls.Add(Me.btnRemoteClientVisible)
        Me.pnUsers.Location = New System.Drawing.Point(6, 446)
        Me.pnUsers.Name = "pnUsers"
        Me.pnUsers.Size = New System.Drawing.Size(740, 112)
        Me.pnUsers.TabIndex = 5
        Me.pnUsers.Visible = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(11, 59)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(128, 23)
        Me.Button4.TabIndex = 20
        Me.Button4.Text = "فعالسازی آخرین فایل ارسالی"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(679, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "توضیحات"
        '
        'txtSharh
        '
        Me.txtSharh.BackColor = System.Drawing.SystemColors.Window
        Me.txtSharh.Location = New System.Drawing.Point(171, 84)
        Me.txtSharh.Name = "txtSharh"
        Me.txtSharh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtSharh.Size = New System.Drawing.Size(509, 21)
        Me.txtSharh.TabIndex = 16
        '
        'cmbServer
        '
        Me.cmbServer.FormattingEnabled = True
        Me.cmbServer.Items.AddRange(New Object() {"سرور", "کلاینت"})
        Me.cmbServer.Location = New System.Drawing.Point(173, 52)
        Me.cmbServer.Name = "cmbServer"
        Me.cmbServer.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbServer.Size = New System.Drawing.Size(80, 21)
        Me.cmbServer.TabIndex = 5
        Me.cmbServer.Text = "سرور"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(666, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "نام مشتری"
        '
        'txtNameMoshtari
        '
        Me.txtNameMoshtari.BackColor = System.Drawing.SystemColors.Window
        Me.txtNameMoshtari.Location = New System.Drawing.Point(256, 52)
        Me.txtNameMoshtari.Name = "txtNameMoshtari"
        Me.txtNameMoshtari.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtNameMoshtari.Size = New System.Drawing.Size(404, 21)
        Me.txtNameMoshtari.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(624, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 21)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "اطلاعات مشتری"
        '
        'panelSetting
        '
        Me.panelSetting.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelSetting.Controls.Add(Me.txtRelayIP)
        Me.panelSetting.Controls.Add(Me.lblRelayPortCaption)
        Me.panelSetting.Controls.Add(Me.lblRelayIPCaption)
        Me.panelSetting.Controls.Add(Me.txtRelayPort)
        Me.panelSetting.Location = New System.Drawing.Point(6, 564)
        Me.panelSetting.Name = "panelSetting"
        Me.panelSetting.Size = New System.Drawing.Size(740, 36)
        Me.panelSetting.TabIndex = 7
        Me.panelSetting.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.pnLastDownload)
        Me.Panel1.Controls.Add(Me.pnSendFile)
        Me.Panel1.Controls.Add(Me.pnDownload)
        Me.Panel1.Controls.Add(Me.panelSetting)
        Me.Panel1.Controls.Add(Me.pnUsers)
        Me.Panel1.Controls.Add(Me.panelViewer)
        Me.Panel1.Controls.Add(Me.panelHost)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(759, 237)
        Me.Panel1.TabIndex = 8
        '
        'pnLastDownload
        '
        Me.pnLastDownload.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnLastDownload.Controls.Add(Me.txtSharheDownLoad)
        Me.pnLastDownload.Controls.Add(Me.btnLastFile)
        Me.pnLastDownload.Location = New System.Drawing.Point(6, 235)
        Me.pnLastDownload.Name = "pnLastDownload"
        Me.pnLastDownload.Size = New System.Drawing.Size(740, 92)
        Me.pnLastDownload.TabIndex = 24
        Me.pnLastDownload.Visible = False
        '
        'txtSharheDownLoad
        '
        Me.txtSharheDownLoad.Location = New System.Drawing.Point(2, 40)
        Me.txtSharheDownLoad.Multiline = True
        Me.txtSharheDownLoad.Name = "txtSharheDownLoad"
        Me.txtSharheDownLoad.Size = New System.Drawing.Size(732, 51)
        Me.txtSharheDownLoad.TabIndex = 23
        '
        'btnLastFile
        '
        Me.btnLastFile.BackColor = System.Drawing.Color.White
        Me.btnLastFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLastFile.ForeColor = System.Drawing.Color.Black
        Me.btnLastFile.Location = New System.Drawing.Point(603, 8)
        Me.btnLastFile.Name = "btnLastFile"
        Me.btnLastFile.Size = New System.Drawing.Size(131, 25)
        Me.btnLastFile.TabIndex = 22
        Me.btnLastFile.Text = "دانلود آخرین فایل ارسالی"
        Me.btnLastFile.UseVisualStyleBackColor = False
        '
        'pnSendFile
        '
        Me.pnSendFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnSendFile.Controls.Add(Me.txtPass)
        Me.pnSendFile.Controls.Add(Me.lblFileName)
        Me.pnSendFile.Controls.Add(Me.btnSendSupport)
        Me.pnSendFile.Controls.Add(Me.txtSharhUpload)
        Me.pnSendFile.Controls.Add(Me.txtAdress)
        Me.pnSendFile.Controls.Add(Me.chClipboard)
        Me.pnSendFile.Controls.Add(Me.btnBackuPath)
        Me.pnSendFile.Location = New System.Drawing.Point(6, 140)
        Me.pnSendFile.Name = "pnSendFile"
        Me.pnSendFile.Size = New System.Drawing.Size(740, 89)
        Me.pnSendFile.TabIndex = 10
        '
        'txtPass
        '
        Me.txtPass.Location = New System.Drawing.Point(15, 48)
        Me.txtPass.Name = "txtPass"
        Me.txtPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPass.Size = New System.Drawing.Size(121, 21)
        Me.txtPass.TabIndex = 23
        '
        'lblFileName
        '
        Me.lblFileName.AutoSize = True
        Me.lblFileName.Location = New System.Drawing.Point(157, 52)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(0, 13)
        Me.lblFileName.TabIndex = 22
        Me.lblFileName.Visible = False
        '
        'btnSendSupport
        '
        Me.btnSendSupport.BackColor = System.Drawing.Color.White
        Me.btnSendSupport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendSupport.ForeColor = System.Drawing.Color.DimGray
        Me.btnSendSupport.Location = New System.Drawing.Point(15, 3)
        Me.btnSendSupport.Name = "btnSendSupport"
        Me.btnSendSupport.Size = New System.Drawing.Size(121, 23)
        Me.btnSendSupport.TabIndex = 21
        Me.btnSendSupport.Text = "ارسال به تیم پشتیبانی"
        Me.btnSendSupport.UseVisualStyleBackColor = False
        '
        'txtSharhUpload
        '
        Me.txtSharhUpload.Location = New System.Drawing.Point(145, 33)
        Me.txtSharhUpload.Multiline = True
        Me.txtSharhUpload.Name = "txtSharhUpload"
        Me.txtSharhUpload.Size = New System.Drawing.Size(590, 51)
        Me.txtSharhUpload.TabIndex = 20
        '
        'txtAdress
        '
        Me.txtAdress.Location = New System.Drawing.Point(145, 4)
        Me.txtAdress.Name = "txtAdress"
        Me.txtAdress.Size = New System.Drawing.Size(535, 21)
        Me.txtAdress.TabIndex = 19
        '
        'btnBackuPath
        '
        Me.btnBackuPath.BackColor = System.Drawing.Color.White
        Me.btnBackuPath.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackuPath.ForeColor = System.Drawing.Color.Black
        Me.btnBackuPath.Location = New System.Drawing.Point(686, 3)
        Me.btnBackuPath.Name = "btnBackuPath"
        Me.btnBackuPath.Size = New System.Drawing.Size(40, 22)
        Me.btnBackuPath.TabIndex = 15
        Me.btnBackuPath.Text = "..."
        Me.btnBackuPath.UseVisualStyleBackColor = False
        '
        'pnDownload
        '
        Me.pnDownload.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnDownload.Controls.Add(Me.txtAdressDownload)
        Me.pnDownload.Controls.Add(Me.btnSql2019)
        Me.pnDownload.Controls.Add(Me.btnSql2014)
        Me.pnDownload.Controls.Add(Me.btnBelnenoManagement)
        Me.pnDownload.Controls.Add(Me.btnInstallRobot)
        Me.pnDownload.Controls.Add(Me.lblPercent)
        Me.pnDownload.Controls.Add(Me.btnInstallBelneno)
        Me.pnDownload.Location = New System.Drawing.Point(6, 333)
        Me.pnDownload.Name = "pnDownload"
        Me.pnDownload.Size = New System.Drawing.Size(740, 107)
        Me.pnDownload.TabIndex = 8
        Me.pnDownload.Visible = False
        '
        'txtAdressDownload
        '
        Me.txtAdressDownload.Location = New System.Drawing.Point(28, 4)
        Me.txtAdressDownload.Name = "txtAdressDownload"
        Me.txtAdressDownload.Size = New System.Drawing.Size(681, 21)
        Me.txtAdressDownload.TabIndex = 18
        '
        'btnSql2019
        '
        Me.btnSql2019.BackColor = System.Drawing.Color.White
        Me.btnSql2019.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSql2019.ForeColor = System.Drawing.Color.Black
        Me.btnSql2019.Location = New System.Drawing.Point(171, 64)
        Me.btnSql2019.Name = "btnSql2019"
        Me.btnSql2019.Size = New System.Drawing.Size(225, 27)
        Me.btnSql2019.TabIndex = 17
        Me.btnSql2019.Text = "Sql Server 2019"
        Me.btnSql2019.UseVisualStyleBackColor = False
        '
        'btnSql2014
        '
        Me.btnSql2014.BackColor = System.Drawing.Color.White
        Me.btnSql2014.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSql2014.ForeColor = System.Drawing.Color.Black
        Me.btnSql2014.Location = New System.Drawing.Point(408, 64)
        Me.btnSql2014.Name = "btnSql2014"
        Me.btnSql2014.Size = New System.Drawing.Size(225, 27)
        Me.btnSql2014.TabIndex = 16
        Me.btnSql2014.Text = "Sql Server 2014"
        Me.btnSql2014.UseVisualStyleBackColor = False
        '
        'btnBelnenoManagement
        '
        Me.btnBelnenoManagement.BackColor = System.Drawing.Color.White
        Me.btnBelnenoManagement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBelnenoManagement.ForeColor = System.Drawing.Color.Black
        Me.btnBelnenoManagement.Location = New System.Drawing.Point(28, 31)
        Me.btnBelnenoManagement.Name = "btnBelnenoManagement"
        Me.btnBelnenoManagement.Size = New System.Drawing.Size(225, 27)
        Me.btnBelnenoManagement.TabIndex = 15
        Me.btnBelnenoManagement.Text = "دانلود فایل مدیریت دیتابیس کانتوسو"
        Me.btnBelnenoManagement.UseVisualStyleBackColor = False
        '
        'btnInstallRobot
        '
        Me.btnInstallRobot.BackColor = System.Drawing.Color.White
        Me.btnInstallRobot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInstallRobot.ForeColor = System.Drawing.Color.Black
        Me.btnInstallRobot.Location = New System.Drawing.Point(256, 31)
        Me.btnInstallRobot.Name = "btnInstallRobot"
        Me.btnInstallRobot.Size = New System.Drawing.Size(225, 27)
        Me.btnInstallRobot.TabIndex = 14
        Me.btnInstallRobot.Text = "دانلود فایل ربات نرم افزار حسابداری کانتوسو"
        Me.btnInstallRobot.UseVisualStyleBackColor = False
        '
        'lblPercent
        '
        Me.lblPercent.AutoSize = True
        Me.lblPercent.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblPercent.Location = New System.Drawing.Point(32, 71)
        Me.lblPercent.Name = "lblPercent"
        Me.lblPercent.Size = New System.Drawing.Size(26, 16)
        Me.lblPercent.TabIndex = 13
        Me.lblPercent.Text = "0%"
        '
        'btnInstallBelneno
        '
        Me.btnInstallBelneno.BackColor = System.Drawing.Color.White
        Me.btnInstallBelneno.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInstallBelneno.ForeColor = System.Drawing.Color.Black
        Me.btnInstallBelneno.Location = New System.Drawing.Point(484, 31)
        Me.btnInstallBelneno.Name = "btnInstallBelneno"
        Me.btnInstallBelneno.Size = New System.Drawing.Size(225, 27)
        Me.btnInstallBelneno.TabIndex = 12
        Me.btnInstallBelneno.Text = "دانلود فایل نصب نرم افزار حسابداری کانتوسو"
        Me.btnInstallBelneno.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(3, 255)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(768, 9)
        Me.ProgressBar1.TabIndex = 9
        '
        'OpenFileDialog1
        '
        '
        'timClipBoard
        '
        Me.timClipBoard.Enabled = True
        Me.timClipBoard.Interval = 1000
        '
        'timStartAuto
        '
        Me.timStartAuto.Enabled = True
        Me.timStartAuto.Interval = 1000
        '
        'timRefresh
        '
        '
        'timGetDpi
        '
        Me.timGetDpi.Interval = 3000
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'timpopup
        '
        Me.timpopup.Interval = 1
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 293)
        Me.Controls.Add(Me.btnShowPopup)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.panelChat)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "نرم افزار ارتباط از دور کانتوسو - 14041012"
        Me.panelHost.ResumeLayout(False)
        Me.panelHost.PerformLayout()
        CType(Me.picPaste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCopy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelViewer.ResumeLayout(False)
        Me.panelViewer.PerformLayout()
        CType(Me.picRefreshConnection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRefresh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelChat.ResumeLayout(False)
        Me.panelChat.PerformLayout()
        Me.pnUsers.ResumeLayout(False)
        Me.pnUsers.PerformLayout()
        Me.panelSetting.ResumeLayout(False)
        Me.panelSetting.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.pnLastDownload.ResumeLayout(False)
        Me.pnLastDownload.PerformLayout()
        Me.pnSendFile.ResumeLayout(False)
        Me.pnSendFile.PerformLayout()
        Me.pnDownload.ResumeLayout(False)
        Me.pnDownload.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
