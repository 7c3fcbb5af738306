Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim BinSerializer1 As RemObjects.SDK.BinSerializer = New RemObjects.SDK.BinSerializer
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.message = New RemObjects.SDK.BinMessage
        Me.clientChannel = New RemObjects.SDK.IpHttpClientChannel
        Me.remoteService = New RemObjects.SDK.RemoteService(Me.components)
        Me.remoteDataAdapter = New RemObjects.DataAbstract.RemoteDataAdapter(Me.components)
        Me.binDataStreamer = New RemObjects.DataAbstract.Bin2DataStreamer(Me.components)
        Me.PosStockAllBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PosStockAll = New ZenroTro.PosStockAll()
        Me.nfiAutoAgent = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TerminateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblTotal = New System.Windows.Forms.Label
        Me.lblmain = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblVersionCompatibleStatus = New System.Windows.Forms.Label
        Me.chkICenter = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblServerConn = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblServerPort = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblServerIP = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblLicense = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblLocalConn = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.chkDownloadAll = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkMember = New System.Windows.Forms.CheckBox
        Me.chkMenu = New System.Windows.Forms.CheckBox
        Me.chkCustomer = New System.Windows.Forms.CheckBox
        Me.chkStock = New System.Windows.Forms.CheckBox
        Me.txtInterval = New System.Windows.Forms.NumericUpDown
        Me.chkAutoStart = New System.Windows.Forms.CheckBox
        Me.btnDownload = New System.Windows.Forms.Button
        Me.btnUpload = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.lstLog = New System.Windows.Forms.ListBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.txtErrorDetail = New System.Windows.Forms.RichTextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnLookupImportDir = New System.Windows.Forms.Button
        Me.btnImport = New System.Windows.Forms.Button
        Me.chkMenuManual = New System.Windows.Forms.CheckBox
        Me.txtImportDir = New System.Windows.Forms.TextBox
        Me.lblImportDir = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnLookupExportDir = New System.Windows.Forms.Button
        Me.btnExportData = New System.Windows.Forms.Button
        Me.lblExportDir = New System.Windows.Forms.Label
        Me.txtExportDir = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.btnRepostCS = New System.Windows.Forms.Button
        Me.dtpEndDate = New System.Windows.Forms.DateTimePicker
        Me.dtpStartDate = New System.Windows.Forms.DateTimePicker
        Me.lblEndDate = New System.Windows.Forms.Label
        Me.lblStaDate = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.btnCheckUpdates = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblProcess = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblTime = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblNextRun = New System.Windows.Forms.ToolStripStatusLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerAuto = New System.Windows.Forms.Timer(Me.components)
        Me.POSCustomer = New ZenroTro.POSCustomer
        Me.POSCustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSMisc = New ZenroTro.POSMisc
        Me.RemoteCommand1 = New RemObjects.DataAbstract.RemoteCommand(Me.components)
        Me.AcDefacc = New ZenroTro.AcDefacc
        Me.RemoteSqlCommand = New RemObjects.DataAbstract.RemoteCommand(Me.components)
        Me.AcStkAllTableAdapter = New ZenroTro.PosStockAllTableAdapters.AcStkAllTableAdapter
        Me.AcGroupTableAdapter = New ZenroTro.PosStockAllTableAdapters.AcGroupTableAdapter
        Me.AcCatTableAdapter = New ZenroTro.PosStockAllTableAdapters.AcCatTableAdapter
        Me.AcCardTableAdapter = New ZenroTro.PosStockAllTableAdapters.AcCardTableAdapter
        Me.AcPersonalTableAdapter = New ZenroTro.PosStockAllTableAdapters.AcPersonalTableAdapter
        Me.AcSmTableAdapter = New ZenroTro.PosStockAllTableAdapters.AcSmTableAdapter
        Me.SysModuleUserTableAdapter = New ZenroTro.PosStockAllTableAdapters.SysModuleUserTableAdapter
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.AcPosMenuTableAdapter = New ZenroTro.PosStockAllTableAdapters.AcPosMenuTableAdapter
        Me.AcPosCatMenuTableAdapter = New ZenroTro.PosStockAllTableAdapters.AcPosCatMenuTableAdapter
        Me.AcPosItemMenuTableAdapter = New ZenroTro.PosStockAllTableAdapters.AcPosItemMenuTableAdapter
        Me.AcModifierGroupTableAdapter = New ZenroTro.PosStockAllTableAdapters.AcModifierGroupTableAdapter
        Me.AcModifierTableAdapter = New ZenroTro.PosStockAllTableAdapters.AcModifierTableAdapter
        Me.PosCSMissing1 = New ZenroTro.PosCSMissing
        Me.AcStkBalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSTCCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSTCC = New ZenroTro.POSTCC
        Me.TPosSysmoduleUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcDrataZoPromoDiscountQtyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcDrataZoPromoCardGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcDrataZoPromoBuyNFreeNBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcDrataZoPromoMixNMatchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcDrataZoPromoPWPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcDrataZoStockPromoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcPersonalCounterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcSmCounterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCSysSettingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCPosSysModuleUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcStkBalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCPOSCustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcCardCounterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcStkMultiBarcodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCSalesConfirmBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCSalesConfirmTerminalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCSalesConfirmRequestRepostBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcPosCatMenuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcPosItemMenuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCSysItemUpdateDateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcPosMenuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcGHLCardTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcVoucherMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcVoucherInActiveBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcModifierBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcModifierGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcModifierItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCSysSyncPOSSettingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcErrorCshUploadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcDrataZoPromoFreeDiffItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TCAcDrataZoPromoRangeDiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.remoteDataAdapter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosStockAllBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosStockAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.POSCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSCustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSMisc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcDefacc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosCSMissing1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcStkBalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSTCCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSTCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPosSysmoduleUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcDrataZoPromoDiscountQtyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcDrataZoPromoCardGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcDrataZoPromoBuyNFreeNBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcDrataZoPromoMixNMatchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcDrataZoPromoPWPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcDrataZoStockPromoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcPersonalCounterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcSmCounterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCSysSettingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCPosSysModuleUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcStkBalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCPOSCustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcCardCounterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcStkMultiBarcodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCSalesConfirmBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCSalesConfirmTerminalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCSalesConfirmRequestRepostBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcPosCatMenuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcPosItemMenuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCSysItemUpdateDateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcPosMenuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcGHLCardTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcVoucherMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcVoucherInActiveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcModifierBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcModifierGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcModifierItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCSysSyncPOSSettingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcErrorCshUploadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcDrataZoPromoFreeDiffItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCAcDrataZoPromoRangeDiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'message
        '
        Me.message.ContentType = "application/octet-stream"
        Me.message.EnforceMaxMessageSize = False
        Me.message.InterfaceName = "SmartPosSocketService"
        Me.message.MaxDecompressedMessageSize = CType(524288, Long)
        Me.message.MaxMessageSize = CType(524288, Long)
        Me.message.MessageName = "GetSchema"
        BinSerializer1.TypeFactory = Nothing
        Me.message.SerializerInstance = BinSerializer1
        '
        'clientChannel
        '
        Me.clientChannel.Password = ""
        Me.clientChannel.TargetUrl = "http://127.0.0.1:8099/bin"
        Me.clientChannel.Timeout = CType(10000, Long)
        Me.clientChannel.UserName = ""
        '
        'remoteService
        '
        Me.remoteService.Channel = Me.clientChannel
        Me.remoteService.Message = Me.message
        Me.remoteService.ServiceName = "SmartPosSocketService"
        '
        'remoteDataAdapter
        '
        Me.remoteDataAdapter.DataRequestCall.MethodName = "GetData"
        Me.remoteDataAdapter.DataRequestCall.Parameters.Clear()
        Me.remoteDataAdapter.DataRequestCall.Parameters.Add("aTableNameArray", "StringArray", RemObjects.SDK.ParameterDirection.[In])
        Me.remoteDataAdapter.DataRequestCall.Parameters.Add("aTableRequestInfoArray", "TableRequestInfoArray", RemObjects.SDK.ParameterDirection.[In])
        Me.remoteDataAdapter.DataRequestCall.Parameters.Add("Result", "Binary", RemObjects.SDK.ParameterDirection.Result)
        Me.remoteDataAdapter.DataRequestCall.OutgoingTableNamesParameter = "aTableNameArray"
        Me.remoteDataAdapter.DataRequestCall.IncomingDataParameter = "Result"
        Me.remoteDataAdapter.DataStreamer = Me.binDataStreamer
        Me.remoteDataAdapter.DataUpdateCall.MethodName = "UpdateData"
        Me.remoteDataAdapter.DataUpdateCall.Parameters.Clear()
        Me.remoteDataAdapter.DataUpdateCall.Parameters.Add("aDelta", "Binary", RemObjects.SDK.ParameterDirection.[In])
        Me.remoteDataAdapter.DataUpdateCall.Parameters.Add("Result", "Binary", RemObjects.SDK.ParameterDirection.Result)
        Me.remoteDataAdapter.DataUpdateCall.OutgoingDeltaParameter = "aDelta"
        Me.remoteDataAdapter.DataUpdateCall.IncomingDeltaParameter = "Result"
        Me.remoteDataAdapter.RemoteService = Me.remoteService
        Me.remoteDataAdapter.SchemaCall.MethodName = "GetSchema"
        Me.remoteDataAdapter.SchemaCall.Parameters.Clear()
        Me.remoteDataAdapter.SchemaCall.Parameters.Add("aFilter", "String", RemObjects.SDK.ParameterDirection.[In])
        Me.remoteDataAdapter.SchemaCall.Parameters.Add("Result", "String", RemObjects.SDK.ParameterDirection.Result)
        Me.remoteDataAdapter.SchemaCall.IncomingSchemaParameter = "Result"
        Me.remoteDataAdapter.ScriptProvider = Nothing
        '
        'binDataStreamer
        '
        Me.binDataStreamer.SendReducedDelta = False
        '
        'PosStockAllBindingSource
        '
        Me.PosStockAllBindingSource.DataMember = "AcModifier"
        Me.PosStockAllBindingSource.DataSource = Me.PosStockAll
        '
        'PosStockAll
        '
        Me.PosStockAll.DataSetName = "PosStockAll"
        Me.PosStockAll.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'nfiAutoAgent
        '
        Me.nfiAutoAgent.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.nfiAutoAgent.BalloonTipText = "Smart Touch n POS - Auto Agent"
        Me.nfiAutoAgent.ContextMenuStrip = Me.ContextMenuStrip1
        Me.nfiAutoAgent.Icon = CType(resources.GetObject("nfiAutoAgent.Icon"), System.Drawing.Icon)
        Me.nfiAutoAgent.Text = "Smart Touch n POS - Auto Agent"
        Me.nfiAutoAgent.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowToolStripMenuItem, Me.TerminateToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(129, 48)
        '
        'ShowToolStripMenuItem
        '
        Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
        Me.ShowToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.ShowToolStripMenuItem.Text = "Show "
        '
        'TerminateToolStripMenuItem
        '
        Me.TerminateToolStripMenuItem.Name = "TerminateToolStripMenuItem"
        Me.TerminateToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.TerminateToolStripMenuItem.Text = "Terminate"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.lblTotal)
        Me.Panel2.Controls.Add(Me.lblmain)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(669, 74)
        Me.Panel2.TabIndex = 105
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(91, 68)
        Me.PictureBox1.TabIndex = 99
        Me.PictureBox1.TabStop = False
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTotal.Font = New System.Drawing.Font("Verdana", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.White
        Me.lblTotal.Location = New System.Drawing.Point(532, 9)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(0, 59)
        Me.lblTotal.TabIndex = 97
        '
        'lblmain
        '
        Me.lblmain.AutoSize = True
        Me.lblmain.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblmain.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmain.ForeColor = System.Drawing.Color.White
        Me.lblmain.Location = New System.Drawing.Point(140, 9)
        Me.lblmain.Name = "lblmain"
        Me.lblmain.Size = New System.Drawing.Size(509, 64)
        Me.lblmain.TabIndex = 98
        Me.lblmain.Text = "Smart Touch && POS - Auto Agent" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version - 2014.1 (Build 0000)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblmain.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Location = New System.Drawing.Point(561, 122)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 45)
        Me.btnClose.TabIndex = 107
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.lblVersionCompatibleStatus)
        Me.Panel3.Controls.Add(Me.chkICenter)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel3.Controls.Add(Me.chkDownloadAll)
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Controls.Add(Me.txtInterval)
        Me.Panel3.Controls.Add(Me.chkAutoStart)
        Me.Panel3.Controls.Add(Me.btnDownload)
        Me.Panel3.Controls.Add(Me.btnUpload)
        Me.Panel3.Controls.Add(Me.btnClose)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 74)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(669, 240)
        Me.Panel3.TabIndex = 108
        '
        'lblVersionCompatibleStatus
        '
        Me.lblVersionCompatibleStatus.AutoSize = True
        Me.lblVersionCompatibleStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblVersionCompatibleStatus.ForeColor = System.Drawing.Color.Red
        Me.lblVersionCompatibleStatus.Location = New System.Drawing.Point(215, 194)
        Me.lblVersionCompatibleStatus.Name = "lblVersionCompatibleStatus"
        Me.lblVersionCompatibleStatus.Size = New System.Drawing.Size(219, 17)
        Me.lblVersionCompatibleStatus.TabIndex = 120
        Me.lblVersionCompatibleStatus.Text = "[ Version Compatible Status ]"
        Me.lblVersionCompatibleStatus.Visible = False
        '
        'chkICenter
        '
        Me.chkICenter.AutoSize = True
        Me.chkICenter.Location = New System.Drawing.Point(13, 178)
        Me.chkICenter.Name = "chkICenter"
        Me.chkICenter.Size = New System.Drawing.Size(172, 17)
        Me.chkICenter.TabIndex = 117
        Me.chkICenter.Text = "Download From Smart - iCenter"
        Me.chkICenter.UseVisualStyleBackColor = True
        Me.chkICenter.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(501, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 16)
        Me.Label1.TabIndex = 116
        Me.Label1.Text = "Minutes"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblServerConn, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblServerPort, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblServerIP, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLicense, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLocalConn, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStatus, 1, 5)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(284, 166)
        Me.TableLayoutPanel1.TabIndex = 115
        '
        'lblServerConn
        '
        Me.lblServerConn.AutoSize = True
        Me.lblServerConn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServerConn.ForeColor = System.Drawing.Color.White
        Me.lblServerConn.Location = New System.Drawing.Point(131, 61)
        Me.lblServerConn.Name = "lblServerConn"
        Me.lblServerConn.Size = New System.Drawing.Size(30, 16)
        Me.lblServerConn.TabIndex = 117
        Me.lblServerConn.Text = "Idle"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(4, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 16)
        Me.Label5.TabIndex = 116
        Me.Label5.Text = "Server Connection"
        '
        'lblServerPort
        '
        Me.lblServerPort.AutoSize = True
        Me.lblServerPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServerPort.ForeColor = System.Drawing.Color.White
        Me.lblServerPort.Location = New System.Drawing.Point(131, 31)
        Me.lblServerPort.Name = "lblServerPort"
        Me.lblServerPort.Size = New System.Drawing.Size(63, 16)
        Me.lblServerPort.TabIndex = 115
        Me.lblServerPort.Text = "Unknown"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(4, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 16)
        Me.Label3.TabIndex = 114
        Me.Label3.Text = "Server Port"
        '
        'lblServerIP
        '
        Me.lblServerIP.AutoSize = True
        Me.lblServerIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServerIP.ForeColor = System.Drawing.Color.White
        Me.lblServerIP.Location = New System.Drawing.Point(131, 1)
        Me.lblServerIP.Name = "lblServerIP"
        Me.lblServerIP.Size = New System.Drawing.Size(63, 16)
        Me.lblServerIP.TabIndex = 113
        Me.lblServerIP.Text = "Unknown"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(4, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 16)
        Me.Label2.TabIndex = 112
        Me.Label2.Text = "Server IP "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(4, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 16)
        Me.Label4.TabIndex = 122
        Me.Label4.Text = "Server License"
        '
        'lblLicense
        '
        Me.lblLicense.AutoSize = True
        Me.lblLicense.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicense.ForeColor = System.Drawing.Color.White
        Me.lblLicense.Location = New System.Drawing.Point(131, 91)
        Me.lblLicense.Name = "lblLicense"
        Me.lblLicense.Size = New System.Drawing.Size(30, 16)
        Me.lblLicense.TabIndex = 123
        Me.lblLicense.Text = "Idle"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(4, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 16)
        Me.Label7.TabIndex = 118
        Me.Label7.Text = "Local Connection"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(4, 142)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 16)
        Me.Label9.TabIndex = 120
        Me.Label9.Text = "Status"
        '
        'lblLocalConn
        '
        Me.lblLocalConn.AutoSize = True
        Me.lblLocalConn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalConn.ForeColor = System.Drawing.Color.White
        Me.lblLocalConn.Location = New System.Drawing.Point(131, 121)
        Me.lblLocalConn.Name = "lblLocalConn"
        Me.lblLocalConn.Size = New System.Drawing.Size(30, 16)
        Me.lblLocalConn.TabIndex = 119
        Me.lblLocalConn.Text = "Idle"
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.White
        Me.lblStatus.Location = New System.Drawing.Point(131, 142)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(30, 16)
        Me.lblStatus.TabIndex = 121
        Me.lblStatus.Text = "Idle"
        '
        'chkDownloadAll
        '
        Me.chkDownloadAll.AutoSize = True
        Me.chkDownloadAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDownloadAll.Location = New System.Drawing.Point(302, 175)
        Me.chkDownloadAll.Name = "chkDownloadAll"
        Me.chkDownloadAll.Size = New System.Drawing.Size(143, 20)
        Me.chkDownloadAll.TabIndex = 114
        Me.chkDownloadAll.Text = "Fresh Download All"
        Me.chkDownloadAll.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkMember)
        Me.GroupBox1.Controls.Add(Me.chkMenu)
        Me.GroupBox1.Controls.Add(Me.chkCustomer)
        Me.GroupBox1.Controls.Add(Me.chkStock)
        Me.GroupBox1.Location = New System.Drawing.Point(302, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(230, 125)
        Me.GroupBox1.TabIndex = 113
        Me.GroupBox1.TabStop = False
        '
        'chkMember
        '
        Me.chkMember.AutoSize = True
        Me.chkMember.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMember.Location = New System.Drawing.Point(20, 69)
        Me.chkMember.Name = "chkMember"
        Me.chkMember.Size = New System.Drawing.Size(77, 20)
        Me.chkMember.TabIndex = 114
        Me.chkMember.Text = "Member"
        Me.chkMember.UseVisualStyleBackColor = True
        '
        'chkMenu
        '
        Me.chkMenu.AutoSize = True
        Me.chkMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMenu.ForeColor = System.Drawing.Color.Black
        Me.chkMenu.Location = New System.Drawing.Point(20, 97)
        Me.chkMenu.Name = "chkMenu"
        Me.chkMenu.Size = New System.Drawing.Size(148, 20)
        Me.chkMenu.TabIndex = 113
        Me.chkMenu.Text = "Fast Selection Menu"
        Me.chkMenu.UseVisualStyleBackColor = True
        '
        'chkCustomer
        '
        Me.chkCustomer.AutoSize = True
        Me.chkCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCustomer.Location = New System.Drawing.Point(20, 39)
        Me.chkCustomer.Name = "chkCustomer"
        Me.chkCustomer.Size = New System.Drawing.Size(84, 20)
        Me.chkCustomer.TabIndex = 112
        Me.chkCustomer.Text = "Customer"
        Me.chkCustomer.UseVisualStyleBackColor = True
        '
        'chkStock
        '
        Me.chkStock.AutoSize = True
        Me.chkStock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStock.Location = New System.Drawing.Point(20, 10)
        Me.chkStock.Name = "chkStock"
        Me.chkStock.Size = New System.Drawing.Size(89, 20)
        Me.chkStock.TabIndex = 111
        Me.chkStock.Text = "Stock Item"
        Me.chkStock.UseVisualStyleBackColor = True
        '
        'txtInterval
        '
        Me.txtInterval.DecimalPlaces = 1
        Me.txtInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInterval.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.txtInterval.Location = New System.Drawing.Point(422, 12)
        Me.txtInterval.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtInterval.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.txtInterval.Name = "txtInterval"
        Me.txtInterval.Size = New System.Drawing.Size(73, 26)
        Me.txtInterval.TabIndex = 111
        Me.txtInterval.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'chkAutoStart
        '
        Me.chkAutoStart.AutoSize = True
        Me.chkAutoStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoStart.Location = New System.Drawing.Point(302, 16)
        Me.chkAutoStart.Name = "chkAutoStart"
        Me.chkAutoStart.Size = New System.Drawing.Size(119, 20)
        Me.chkAutoStart.TabIndex = 110
        Me.chkAutoStart.Text = "Auto Run Every"
        Me.chkAutoStart.UseVisualStyleBackColor = True
        '
        'btnDownload
        '
        Me.btnDownload.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDownload.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnDownload.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDownload.ForeColor = System.Drawing.Color.White
        Me.btnDownload.Location = New System.Drawing.Point(561, 20)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(88, 45)
        Me.btnDownload.TabIndex = 109
        Me.btnDownload.Text = "Download"
        Me.btnDownload.UseVisualStyleBackColor = False
        '
        'btnUpload
        '
        Me.btnUpload.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUpload.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnUpload.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpload.ForeColor = System.Drawing.Color.White
        Me.btnUpload.Location = New System.Drawing.Point(561, 70)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(90, 45)
        Me.btnUpload.TabIndex = 108
        Me.btnUpload.Text = "Upload"
        Me.btnUpload.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(3, 320)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(663, 205)
        Me.TabControl1.TabIndex = 109
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Controls.Add(Me.lstLog)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(655, 179)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Log"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(333, 33)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(158, 108)
        Me.DataGridView1.TabIndex = 155
        Me.DataGridView1.Visible = False
        '
        'lstLog
        '
        Me.lstLog.DisplayMember = "Card1"
        Me.lstLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstLog.FormattingEnabled = True
        Me.lstLog.Location = New System.Drawing.Point(3, 3)
        Me.lstLog.Name = "lstLog"
        Me.lstLog.Size = New System.Drawing.Size(649, 173)
        Me.lstLog.TabIndex = 9
        Me.lstLog.ValueMember = "Card1"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtErrorDetail)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(655, 179)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Error Detail"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtErrorDetail
        '
        Me.txtErrorDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtErrorDetail.Location = New System.Drawing.Point(3, 3)
        Me.txtErrorDetail.Name = "txtErrorDetail"
        Me.txtErrorDetail.Size = New System.Drawing.Size(649, 173)
        Me.txtErrorDetail.TabIndex = 9
        Me.txtErrorDetail.Text = ""
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(655, 179)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Misc"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnLookupImportDir)
        Me.GroupBox3.Controls.Add(Me.btnImport)
        Me.GroupBox3.Controls.Add(Me.chkMenuManual)
        Me.GroupBox3.Controls.Add(Me.txtImportDir)
        Me.GroupBox3.Controls.Add(Me.lblImportDir)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(24, 18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(620, 95)
        Me.GroupBox3.TabIndex = 168
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Import Master Data ( Stock Item, Member, Stock Promotion , Sales Person, Fast Sel" & _
            "ection Menu)"
        '
        'btnLookupImportDir
        '
        Me.btnLookupImportDir.Location = New System.Drawing.Point(536, 54)
        Me.btnLookupImportDir.Name = "btnLookupImportDir"
        Me.btnLookupImportDir.Size = New System.Drawing.Size(27, 24)
        Me.btnLookupImportDir.TabIndex = 160
        Me.btnLookupImportDir.Text = "..."
        Me.btnLookupImportDir.UseVisualStyleBackColor = True
        Me.btnLookupImportDir.Visible = False
        '
        'btnImport
        '
        Me.btnImport.BackColor = System.Drawing.Color.Indigo
        Me.btnImport.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnImport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImport.ForeColor = System.Drawing.Color.White
        Me.btnImport.Location = New System.Drawing.Point(386, 54)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(139, 24)
        Me.btnImport.TabIndex = 159
        Me.btnImport.Text = "Import Data"
        Me.btnImport.UseVisualStyleBackColor = False
        '
        'chkMenuManual
        '
        Me.chkMenuManual.AutoSize = True
        Me.chkMenuManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMenuManual.ForeColor = System.Drawing.Color.Black
        Me.chkMenuManual.Location = New System.Drawing.Point(101, 30)
        Me.chkMenuManual.Name = "chkMenuManual"
        Me.chkMenuManual.Size = New System.Drawing.Size(148, 20)
        Me.chkMenuManual.TabIndex = 166
        Me.chkMenuManual.Text = "Fast Selection Menu"
        Me.chkMenuManual.UseVisualStyleBackColor = True
        '
        'txtImportDir
        '
        Me.txtImportDir.Enabled = False
        Me.txtImportDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImportDir.Location = New System.Drawing.Point(101, 56)
        Me.txtImportDir.Name = "txtImportDir"
        Me.txtImportDir.Size = New System.Drawing.Size(279, 22)
        Me.txtImportDir.TabIndex = 161
        Me.txtImportDir.Text = "C:\EldeNix\TouchNPOS\Data\Import"
        '
        'lblImportDir
        '
        Me.lblImportDir.AutoSize = True
        Me.lblImportDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImportDir.Location = New System.Drawing.Point(21, 54)
        Me.lblImportDir.Name = "lblImportDir"
        Me.lblImportDir.Size = New System.Drawing.Size(62, 16)
        Me.lblImportDir.TabIndex = 162
        Me.lblImportDir.Text = "Directory"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnLookupExportDir)
        Me.GroupBox2.Controls.Add(Me.btnExportData)
        Me.GroupBox2.Controls.Add(Me.lblExportDir)
        Me.GroupBox2.Controls.Add(Me.txtExportDir)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(22, 119)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(620, 63)
        Me.GroupBox2.TabIndex = 167
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Export Transaction ( Cash Sales, Cash In/Out, Cash Count, New Sales Person)"
        '
        'btnLookupExportDir
        '
        Me.btnLookupExportDir.Location = New System.Drawing.Point(538, 27)
        Me.btnLookupExportDir.Name = "btnLookupExportDir"
        Me.btnLookupExportDir.Size = New System.Drawing.Size(27, 24)
        Me.btnLookupExportDir.TabIndex = 163
        Me.btnLookupExportDir.Text = "..."
        Me.btnLookupExportDir.UseVisualStyleBackColor = True
        Me.btnLookupExportDir.Visible = False
        '
        'btnExportData
        '
        Me.btnExportData.BackColor = System.Drawing.Color.Indigo
        Me.btnExportData.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExportData.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportData.ForeColor = System.Drawing.Color.White
        Me.btnExportData.Location = New System.Drawing.Point(393, 27)
        Me.btnExportData.Name = "btnExportData"
        Me.btnExportData.Size = New System.Drawing.Size(139, 24)
        Me.btnExportData.TabIndex = 158
        Me.btnExportData.Text = "Export Data"
        Me.btnExportData.UseVisualStyleBackColor = False
        '
        'lblExportDir
        '
        Me.lblExportDir.AutoSize = True
        Me.lblExportDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExportDir.Location = New System.Drawing.Point(23, 31)
        Me.lblExportDir.Name = "lblExportDir"
        Me.lblExportDir.Size = New System.Drawing.Size(62, 16)
        Me.lblExportDir.TabIndex = 165
        Me.lblExportDir.Text = "Directory"
        '
        'txtExportDir
        '
        Me.txtExportDir.Enabled = False
        Me.txtExportDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExportDir.Location = New System.Drawing.Point(103, 29)
        Me.txtExportDir.Name = "txtExportDir"
        Me.txtExportDir.Size = New System.Drawing.Size(279, 22)
        Me.txtExportDir.TabIndex = 164
        Me.txtExportDir.Text = "C:\EldeNix\TouchNPOS\Data\Export"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.btnRepostCS)
        Me.TabPage4.Controls.Add(Me.dtpEndDate)
        Me.TabPage4.Controls.Add(Me.dtpStartDate)
        Me.TabPage4.Controls.Add(Me.lblEndDate)
        Me.TabPage4.Controls.Add(Me.lblStaDate)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(655, 179)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Repost Cash Sales"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'btnRepostCS
        '
        Me.btnRepostCS.BackColor = System.Drawing.Color.SlateBlue
        Me.btnRepostCS.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnRepostCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRepostCS.ForeColor = System.Drawing.Color.White
        Me.btnRepostCS.Location = New System.Drawing.Point(111, 67)
        Me.btnRepostCS.Name = "btnRepostCS"
        Me.btnRepostCS.Size = New System.Drawing.Size(160, 30)
        Me.btnRepostCS.TabIndex = 167
        Me.btnRepostCS.Text = "Repost Cash Sales"
        Me.btnRepostCS.UseVisualStyleBackColor = False
        '
        'dtpEndDate
        '
        Me.dtpEndDate.CustomFormat = "dd/MM/yyyy"
        Me.dtpEndDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEndDate.Location = New System.Drawing.Point(368, 20)
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.ShowUpDown = True
        Me.dtpEndDate.Size = New System.Drawing.Size(160, 29)
        Me.dtpEndDate.TabIndex = 166
        Me.dtpEndDate.Value = New Date(2007, 8, 23, 23, 59, 59, 0)
        Me.dtpEndDate.Visible = False
        '
        'dtpStartDate
        '
        Me.dtpStartDate.CustomFormat = "dd/MM/yyyy"
        Me.dtpStartDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStartDate.Location = New System.Drawing.Point(111, 20)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.ShowUpDown = True
        Me.dtpStartDate.Size = New System.Drawing.Size(160, 29)
        Me.dtpStartDate.TabIndex = 165
        Me.dtpStartDate.Value = New Date(2007, 8, 23, 23, 59, 59, 0)
        '
        'lblEndDate
        '
        Me.lblEndDate.AutoSize = True
        Me.lblEndDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndDate.Location = New System.Drawing.Point(295, 28)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(64, 16)
        Me.lblEndDate.TabIndex = 164
        Me.lblEndDate.Text = "End Date"
        Me.lblEndDate.Visible = False
        '
        'lblStaDate
        '
        Me.lblStaDate.AutoSize = True
        Me.lblStaDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStaDate.Location = New System.Drawing.Point(38, 28)
        Me.lblStaDate.Name = "lblStaDate"
        Me.lblStaDate.Size = New System.Drawing.Size(71, 16)
        Me.lblStaDate.TabIndex = 163
        Me.lblStaDate.Text = "From Date"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.btnCheckUpdates)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(655, 179)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "About"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'btnCheckUpdates
        '
        Me.btnCheckUpdates.Location = New System.Drawing.Point(15, 67)
        Me.btnCheckUpdates.Name = "btnCheckUpdates"
        Me.btnCheckUpdates.Size = New System.Drawing.Size(130, 50)
        Me.btnCheckUpdates.TabIndex = 121
        Me.btnCheckUpdates.Text = "Check Updates"
        Me.btnCheckUpdates.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblProcess, Me.lblTime, Me.lblNextRun})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 528)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(669, 22)
        Me.StatusStrip1.TabIndex = 110
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblProcess
        '
        Me.lblProcess.Name = "lblProcess"
        Me.lblProcess.Size = New System.Drawing.Size(53, 17)
        Me.lblProcess.Text = "Process.."
        '
        'lblTime
        '
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(40, 17)
        Me.lblTime.Text = "Time :"
        '
        'lblNextRun
        '
        Me.lblNextRun.ForeColor = System.Drawing.Color.Blue
        Me.lblNextRun.Name = "lblNextRun"
        Me.lblNextRun.Size = New System.Drawing.Size(65, 17)
        Me.lblNextRun.Text = "lblNextRun"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'TimerAuto
        '
        '
        'POSCustomer
        '
        Me.POSCustomer.DataSetName = "POSCustomer"
        Me.POSCustomer.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'POSCustomerBindingSource
        '
        Me.POSCustomerBindingSource.DataMember = "POSCustomer"
        Me.POSCustomerBindingSource.DataSource = Me.POSCustomer
        '
        'POSMisc
        '
        Me.POSMisc.DataSetName = "POSMisc"
        Me.POSMisc.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RemoteCommand1
        '
        Me.RemoteCommand1.ExecuteCall.MethodName = "ExecuteCommand"
        Me.RemoteCommand1.ExecuteCall.Parameters.Clear()
        Me.RemoteCommand1.ExecuteCall.Parameters.Add("Result", "Integer", RemObjects.SDK.ParameterDirection.Result)
        Me.RemoteCommand1.ExecuteCall.Parameters.Add("aCommandName", "Utf8String", RemObjects.SDK.ParameterDirection.[In])
        Me.RemoteCommand1.ExecuteCall.Parameters.Add("aParameterArray", "DataParameterArray", RemObjects.SDK.ParameterDirection.[In])
        Me.RemoteCommand1.ExecuteCall.OutgoingCommandNameParameter = "aCommandName"
        Me.RemoteCommand1.ExecuteCall.OutgoingParametersParameter = "aParameterArray"
        Me.RemoteCommand1.ExecuteCall.IncomingAffectedRowsParameter = "Result"
        Me.RemoteCommand1.ExecuteCall.IncomingParametersParameter = Nothing
        Me.RemoteCommand1.RemoteService = Me.remoteService
        '
        'AcDefacc
        '
        Me.AcDefacc.DataSetName = "AcDefacc"
        Me.AcDefacc.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RemoteSqlCommand
        '
        Me.RemoteSqlCommand.ExecuteCall.MethodName = "SQLExecuteCommand"
        Me.RemoteSqlCommand.ExecuteCall.Parameters.Clear()
        Me.RemoteSqlCommand.ExecuteCall.Parameters.Add("Result", "Integer", RemObjects.SDK.ParameterDirection.Result)
        Me.RemoteSqlCommand.ExecuteCall.Parameters.Add("aSQLText", "Utf8String", RemObjects.SDK.ParameterDirection.[In])
        Me.RemoteSqlCommand.ExecuteCall.OutgoingCommandNameParameter = "aSQLText"
        Me.RemoteSqlCommand.ExecuteCall.OutgoingParametersParameter = "aSQLText"
        Me.RemoteSqlCommand.ExecuteCall.IncomingAffectedRowsParameter = "Result"
        Me.RemoteSqlCommand.ExecuteCall.IncomingParametersParameter = ""
        Me.RemoteSqlCommand.RemoteService = Me.remoteService
        '
        'AcStkAllTableAdapter
        '
        Me.AcStkAllTableAdapter.ClearBeforeFill = True
        '
        'AcGroupTableAdapter
        '
        Me.AcGroupTableAdapter.ClearBeforeFill = True
        '
        'AcCatTableAdapter
        '
        Me.AcCatTableAdapter.ClearBeforeFill = True
        '
        'AcCardTableAdapter
        '
        Me.AcCardTableAdapter.ClearBeforeFill = True
        '
        'AcPersonalTableAdapter
        '
        Me.AcPersonalTableAdapter.ClearBeforeFill = True
        '
        'AcSmTableAdapter
        '
        Me.AcSmTableAdapter.ClearBeforeFill = True
        '
        'SysModuleUserTableAdapter
        '
        Me.SysModuleUserTableAdapter.ClearBeforeFill = True
        '
        'FolderBrowserDialog
        '
        Me.FolderBrowserDialog.Description = "Import File"
        Me.FolderBrowserDialog.RootFolder = System.Environment.SpecialFolder.MyComputer
        Me.FolderBrowserDialog.SelectedPath = "C:\SmartPOS\Data\Import"
        '
        'AcPosMenuTableAdapter
        '
        Me.AcPosMenuTableAdapter.ClearBeforeFill = True
        '
        'AcPosCatMenuTableAdapter
        '
        Me.AcPosCatMenuTableAdapter.ClearBeforeFill = True
        '
        'AcPosItemMenuTableAdapter
        '
        Me.AcPosItemMenuTableAdapter.ClearBeforeFill = True
        '
        'AcModifierGroupTableAdapter
        '
        Me.AcModifierGroupTableAdapter.ClearBeforeFill = True
        '
        'AcModifierTableAdapter
        '
        Me.AcModifierTableAdapter.ClearBeforeFill = True
        '
        'PosCSMissing1
        '
        Me.PosCSMissing1.DataSetName = "PosCSMissingA"
        Me.PosCSMissing1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AcStkBalBindingSource
        '
        Me.AcStkBalBindingSource.DataMember = "AcStkBal"
        Me.AcStkBalBindingSource.DataSource = Me.POSTCCBindingSource
        '
        'POSTCCBindingSource
        '
        Me.POSTCCBindingSource.DataSource = Me.POSTCC
        Me.POSTCCBindingSource.Position = 0
        '
        'POSTCC
        '
        Me.POSTCC.DataSetName = "POSTCC"
        Me.POSTCC.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TPosSysmoduleUserBindingSource
        '
        Me.TPosSysmoduleUserBindingSource.DataMember = "TPosSysmoduleUser"
        Me.TPosSysmoduleUserBindingSource.DataSource = Me.POSTCC
        '
        'TCAcDrataZoPromoDiscountQtyBindingSource
        '
        Me.TCAcDrataZoPromoDiscountQtyBindingSource.DataMember = "TCAcDrataZoPromoDiscountQty"
        Me.TCAcDrataZoPromoDiscountQtyBindingSource.DataSource = Me.POSTCC
        '
        'TCAcDrataZoPromoCardGroupBindingSource
        '
        Me.TCAcDrataZoPromoCardGroupBindingSource.DataMember = "TCAcDrataZoPromoCardGroup"
        Me.TCAcDrataZoPromoCardGroupBindingSource.DataSource = Me.POSTCC
        '
        'TCAcDrataZoPromoBuyNFreeNBindingSource
        '
        Me.TCAcDrataZoPromoBuyNFreeNBindingSource.DataMember = "TCAcDrataZoPromoBuyNFreeN"
        Me.TCAcDrataZoPromoBuyNFreeNBindingSource.DataSource = Me.POSTCC
        '
        'TCAcDrataZoPromoMixNMatchBindingSource
        '
        Me.TCAcDrataZoPromoMixNMatchBindingSource.DataMember = "TCAcDrataZoPromoMixNMatch"
        Me.TCAcDrataZoPromoMixNMatchBindingSource.DataSource = Me.POSTCC
        '
        'TCAcDrataZoPromoPWPBindingSource
        '
        Me.TCAcDrataZoPromoPWPBindingSource.DataMember = "TCAcDrataZoPromoPWP"
        Me.TCAcDrataZoPromoPWPBindingSource.DataSource = Me.POSTCC
        '
        'TCAcDrataZoStockPromoBindingSource
        '
        Me.TCAcDrataZoStockPromoBindingSource.DataMember = "TCAcDrataZoStockPromo"
        Me.TCAcDrataZoStockPromoBindingSource.DataSource = Me.POSTCC
        '
        'TCAcPersonalCounterBindingSource
        '
        Me.TCAcPersonalCounterBindingSource.DataMember = "TCAcPersonalCounter"
        Me.TCAcPersonalCounterBindingSource.DataSource = Me.POSTCC
        '
        'TCAcSmCounterBindingSource
        '
        Me.TCAcSmCounterBindingSource.DataMember = "TCAcSmCounter"
        Me.TCAcSmCounterBindingSource.DataSource = Me.POSTCC
        '
        'TCSysSettingBindingSource
        '
        Me.TCSysSettingBindingSource.DataMember = "TCSysSetting"
        Me.TCSysSettingBindingSource.DataSource = Me.POSTCC
        '
        'TCPosSysModuleUserBindingSource
        '
        Me.TCPosSysModuleUserBindingSource.DataMember = "TCPosSysModuleUser"
        Me.TCPosSysModuleUserBindingSource.DataSource = Me.POSTCC
        '
        'TCAcStkBalBindingSource
        '
        Me.TCAcStkBalBindingSource.DataMember = "TCAcStkBal"
        Me.TCAcStkBalBindingSource.DataSource = Me.POSTCC
        '
        'TCAcGroupBindingSource
        '
        Me.TCAcGroupBindingSource.DataMember = "TCAcGroup"
        Me.TCAcGroupBindingSource.DataSource = Me.POSTCC
        '
        'TCPOSCustomerBindingSource
        '
        Me.TCPOSCustomerBindingSource.DataMember = "TCPOSCustomer"
        Me.TCPOSCustomerBindingSource.DataSource = Me.POSTCC
        '
        'TCAcCardCounterBindingSource
        '
        Me.TCAcCardCounterBindingSource.DataMember = "TCAcCardCounter"
        Me.TCAcCardCounterBindingSource.DataSource = Me.POSTCC
        '
        'TCAcStkMultiBarcodeBindingSource
        '
        Me.TCAcStkMultiBarcodeBindingSource.DataMember = "TCAcStkMultiBarcode"
        Me.TCAcStkMultiBarcodeBindingSource.DataSource = Me.POSTCC
        '
        'TCSalesConfirmBindingSource
        '
        Me.TCSalesConfirmBindingSource.DataMember = "TCSalesConfirm"
        Me.TCSalesConfirmBindingSource.DataSource = Me.POSTCCBindingSource
        '
        'TCSalesConfirmTerminalBindingSource
        '
        Me.TCSalesConfirmTerminalBindingSource.DataMember = "TCSalesConfirmTerminal"
        Me.TCSalesConfirmTerminalBindingSource.DataSource = Me.POSTCCBindingSource
        '
        'TCSalesConfirmRequestRepostBindingSource
        '
        Me.TCSalesConfirmRequestRepostBindingSource.DataMember = "TCSalesConfirmRequestRepost"
        Me.TCSalesConfirmRequestRepostBindingSource.DataSource = Me.POSTCCBindingSource
        '
        'TCAcPosCatMenuBindingSource
        '
        Me.TCAcPosCatMenuBindingSource.DataMember = "TCAcPosCatMenu"
        Me.TCAcPosCatMenuBindingSource.DataSource = Me.POSTCCBindingSource
        '
        'TCAcPosItemMenuBindingSource
        '
        Me.TCAcPosItemMenuBindingSource.DataMember = "TCAcPosItemMenu"
        Me.TCAcPosItemMenuBindingSource.DataSource = Me.POSTCCBindingSource
        '
        'TCSysItemUpdateDateBindingSource
        '
        Me.TCSysItemUpdateDateBindingSource.DataMember = "TCSysItemUpdateDate"
        Me.TCSysItemUpdateDateBindingSource.DataSource = Me.POSTCCBindingSource
        '
        'TCAcPosMenuBindingSource
        '
        Me.TCAcPosMenuBindingSource.DataMember = "TCAcPosMenu"
        Me.TCAcPosMenuBindingSource.DataSource = Me.POSTCCBindingSource
        '
        'AcGHLCardTypeBindingSource
        '
        Me.AcGHLCardTypeBindingSource.DataMember = "AcGHLCardType"
        Me.AcGHLCardTypeBindingSource.DataSource = Me.POSMisc
        '
        'TCAcVoucherMainBindingSource
        '
        Me.TCAcVoucherMainBindingSource.DataMember = "TCAcVoucherMain"
        Me.TCAcVoucherMainBindingSource.DataSource = Me.POSTCC
        '
        'TCAcVoucherInActiveBindingSource
        '
        Me.TCAcVoucherInActiveBindingSource.DataMember = "TCAcVoucherInActive"
        Me.TCAcVoucherInActiveBindingSource.DataSource = Me.POSTCC
        '
        'TCAcModifierBindingSource
        '
        Me.TCAcModifierBindingSource.DataMember = "TCAcModifier"
        Me.TCAcModifierBindingSource.DataSource = Me.POSTCCBindingSource
        '
        'TCAcModifierGroupBindingSource
        '
        Me.TCAcModifierGroupBindingSource.DataMember = "TCAcModifierGroup"
        Me.TCAcModifierGroupBindingSource.DataSource = Me.POSTCCBindingSource
        '
        'TCAcModifierItemBindingSource
        '
        Me.TCAcModifierItemBindingSource.DataMember = "TCAcModifierItem"
        Me.TCAcModifierItemBindingSource.DataSource = Me.POSTCCBindingSource
        '
        'TCSysSyncPOSSettingBindingSource
        '
        Me.TCSysSyncPOSSettingBindingSource.DataMember = "TCSysSyncPOSSetting"
        Me.TCSysSyncPOSSettingBindingSource.DataSource = Me.POSTCCBindingSource
        '
        'AcErrorCshUploadBindingSource
        '
        Me.AcErrorCshUploadBindingSource.DataMember = "AcErrorCshUpload"
        Me.AcErrorCshUploadBindingSource.DataSource = Me.POSMisc
        '
        'TCAcDrataZoPromoFreeDiffItemBindingSource
        '
        Me.TCAcDrataZoPromoFreeDiffItemBindingSource.DataMember = "TCAcDrataZoPromoFreeDiffItem"
        Me.TCAcDrataZoPromoFreeDiffItemBindingSource.DataSource = Me.POSTCCBindingSource
        '
        'TCAcDrataZoPromoRangeDiscountBindingSource
        '
        Me.TCAcDrataZoPromoRangeDiscountBindingSource.DataMember = "TCAcDrataZoPromoRangeDiscount"
        Me.TCAcDrataZoPromoRangeDiscountBindingSource.DataSource = Me.POSTCCBindingSource
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(669, 550)
        Me.ControlBox = False
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Smart Touch & POS - Auto Agent"
        CType(Me.remoteDataAdapter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosStockAllBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosStockAll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.POSCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSCustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSMisc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcDefacc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosCSMissing1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcStkBalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSTCCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSTCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPosSysmoduleUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcDrataZoPromoDiscountQtyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcDrataZoPromoCardGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcDrataZoPromoBuyNFreeNBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcDrataZoPromoMixNMatchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcDrataZoPromoPWPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcDrataZoStockPromoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcPersonalCounterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcSmCounterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCSysSettingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCPosSysModuleUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcStkBalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCPOSCustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcCardCounterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcStkMultiBarcodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCSalesConfirmBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCSalesConfirmTerminalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCSalesConfirmRequestRepostBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcPosCatMenuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcPosItemMenuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCSysItemUpdateDateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcPosMenuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcGHLCardTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcVoucherMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcVoucherInActiveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcModifierBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcModifierGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcModifierItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCSysSyncPOSSettingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcErrorCshUploadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcDrataZoPromoFreeDiffItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCAcDrataZoPromoRangeDiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
