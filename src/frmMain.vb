' Holds the state of a Windows Forms form; no methods are declared here. It keeps a public
' connection string and a set of private Date fields, most paired as a plain and an
' ICenter-prefixed variant. It keeps String settings for separate upload and download counter,
' host and port values, plus an Integer flag. It declares form controls: a tray NotifyIcon with a
' show/terminate context menu, upload, download, close and check-updates buttons, check boxes,
' labels and a tab control. It also declares many BindingSource fields, two ZenroTro component
' fields and a reference to a socket service interface.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public, so code outside the form can set it; it is Nothing until something assigns it.
    ''' </summary>
    Public sConnStr As String
    ''' <summary>
    ''' Each Date field starts at Date.MinValue (#1/1/0001 12:00:00 AM#) until assigned, so that
    ''' value means no date has been stored yet.
    ''' </summary>
    Private dStockDate As Date
    Private dCardDate As Date
    Private dCategoryDate As Date
    Private dGroupDate As Date
    Private dSMDate As Date
    Private dPersonalDate As Date
    Private dAreaDate As Date
    Private dRaceDate As Date
    Private dIncomeDate As Date
    Private dCardGroupDate As Date
    Private dOccupationDate As Date
    Private dBrandDate As Date
    Private dGstTaxDate As Date
    Private dGSTEffectiveDate As Date
    Private dPosMenu As Date
    Private dPosCatPosition As Date
    Private dPosItemPosition As Date
    Private dPosTerminalMenu As Date
    Private dVoucherDate As Date
    Private dModifierMenu As Date
    Private dItemModifier As Date
    ''' <summary>
    ''' The ICenter fields match the names of dPosMenu through dItemModifier above, apart from
    ''' terminal and voucher, giving a second set of the same seven dates kept apart from the first.
    ''' </summary>
    Private dICenterPosMenu As Date
    Private dICenterPosCatPosition As Date
    Private dICenterPosItemPosition As Date
    Private dICenterTerminalMenu As Date
    Private dICenterVoucherDate As Date
    Private dICenterModifierMenu As Date
    Private dICenterItemModifier As Date
    ''' <summary>
    ''' Unassigned String fields are Nothing, not an empty string, so string comparisons on them
    ''' need to allow for Nothing.
    ''' </summary>
    Private sICenterUploadSM As String
    Private sICenterUploadUser As String
    ''' <summary>
    ''' Upload and download each get their own counter, host and port, so the two directions can
    ''' point at different endpoints; the port is held as text.
    ''' </summary>
    Private sUpCounter As String
    Private sUpHost As String
    Private sUpPort As String
    Private sDownCounter As String
    Private sDownHost As String
    Private sDownPort As String
    ''' <summary>
    ''' Held as a String rather than a Boolean, so it compares by text value.
    ''' </summary>
    Private sIsUploadModifier As String
    ''' <summary>
    ''' Friend makes it visible anywhere in the assembly; it starts at 0.
    ''' </summary>
    Friend iRockey As Integer

    ''' <summary>
    ''' WithEvents lets methods declare Handles clauses on these controls; assigning a new instance
    ''' moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents nfiAutoAgent As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' The two tray menu items sit under ContextMenuStrip1 once it is attached to the NotifyIcon.
    ''' </summary>
    Friend WithEvents ShowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TerminateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblmain As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnDownload As System.Windows.Forms.Button
    Friend WithEvents btnUpload As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents POSTCCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcStkBalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TPosSysmoduleUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcDrataZoPromoDiscountQtyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcDrataZoPromoCardGroupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcDrataZoPromoBuyNFreeNBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcDrataZoPromoMixNMatchBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcDrataZoPromoPWPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcDrataZoStockPromoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcPersonalCounterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcSmCounterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCSysSettingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCPosSysModuleUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcStkBalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcGroupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCPOSCustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcCardCounterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents chkICenter As System.Windows.Forms.CheckBox
    Friend WithEvents TCAcStkMultiBarcodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCSalesConfirmBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCSalesConfirmTerminalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCSalesConfirmRequestRepostBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcPosCatMenuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcPosItemMenuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCSysItemUpdateDateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcPosMenuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcGHLCardTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcVoucherMainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcVoucherInActiveBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcModifierBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcModifierGroupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcModifierItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCSysSyncPOSSettingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcErrorCshUploadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcDrataZoPromoFreeDiffItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TCAcDrataZoPromoRangeDiscountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkMember As System.Windows.Forms.CheckBox
    Friend WithEvents btnCheckUpdates As System.Windows.Forms.Button
    Friend WithEvents lblVersionCompatibleStatus As System.Windows.Forms.Label
    Friend WithEvents lblServerIP As System.Windows.Forms.Label

    ''' <summary>
    ''' Components added to this container are disposed together when the container is disposed.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Typed as a BindingSource, so controls bound to it follow its current position and list
    ''' changes.
    ''' </summary>
    Friend WithEvents PosStockAllBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' WithEvents allows handlers on ZenroTro.PosStockAll and ZenroTro.PosCSMissing events through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents PosStockAll As ZenroTro.PosStockAll
    Friend WithEvents PosCSMissing As ZenroTro.PosCSMissing

    ''' <summary>
    ''' Typed by the interface, so any implementation can be assigned; it is public and not
    ''' WithEvents, so it cannot be the target of Handles clauses and is Nothing until set.
    ''' </summary>
    Public _SmartRemoteService As ZenroTro.SmartPosSocketLibrary.ISmartPosSocketService
End Class
