' Declares the state of the main Windows Forms window: the host session and response objects,
' booking and PNR data, version numbers, printing objects, and references to the many child forms
' it can open. The controls and menu items are declared WithEvents, so handler methods elsewhere
' in the class bind to them through Handles clauses.
Imports System.Drawing
Imports System.Drawing.Printing
Imports k1aHostConstantsLib.AmaKeyValues
Imports k1aHostConstantsLib
Imports k1aTST
Imports Microsoft.VisualBasic
Imports System.Data.OleDb
Imports ZalraVel
Imports k1aHostToolKit
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public msType As String
    Public amaStatus As Boolean

    Public oMV As clsGlobalVars
    ''' <summary>
    ''' These Boolean flags start as False until code sets them.
    ''' </summary>
    Public firsttime As Boolean
    Public needrefresh As Boolean
    Public needupdate As Boolean
    Private clsPnr As clsPnr
    Private alloneairline As String
    Private destination As String
    Private validatingcarrier As String
    ''' <summary>
    ''' A Date field holds DateTime.MinValue until it is assigned, so comparisons made before
    ''' assignment see the earliest possible date.
    ''' </summary>
    Private expiredate As Date

    ''' <summary>
    ''' Each child-form field is Nothing until an instance is assigned. Because they are fields
    ''' rather than locals, a form created once can be reused or checked later.
    ''' </summary>
    Private frmGenReq As frmGenReq
    Private frmAirgk As frmAirGK
    Private frmAIAN As frmAIAN
    Private frmAmaCruise As frmAmaCruise
    Private frmAncillary As frmAncillary
    ''' <summary>
    ''' This field has the same type as frmExchTrams below. The two fields can refer to separate
    ''' instances of that form.
    ''' </summary>
    Private frmARCExchange As frmExchTrams
    Private frmCapSave As frmCapSave
    Private frmCarDtl As frmCarDtl
    Private frmClientInfo As frmClientInfo
    Private frmConsolidator As frmConsolidator
    Private frmCruAccting As frmCruAccting
    Private frmcruise As frmCruise
    Private frmDiscounts As frmDiscounts
    Private frmDelRmks As frmDelRmks
    Private frmExchTrams As frmExchTrams
    Private frmDelExRmks As frmDelExRmks
    Private frmFareSave As frmFareSave
    Private frmFarSavP As frmFarSavP
    Private frmhotDtl As frmHotDtl
    Private frmHotel As frmHotel
    Private frmHotSel As frmHotSel
    Private frmHotView As frmHotView

    Private frmHtlSplits As frmHtlSplits
    Private frmIns3pty As frmIns3Pty
    Private frmInsOpts As frmInsOpts
    Private frmInsure As frmInsure
    Private frmInsRmk As frmInsRmk
    Private frmInvcmd As frmInvCmd

    Private frmInvtype As frmInvType

    Private frmNonArc As FrmNonARC

    Private frmpayment As frmPayment
    Private frmPrePostOpts As frmPrePostOpts

    Private frmPricing As frmPricing
    Private frmtour As frmTour
    Private frmFeeMCO As frmFeeMCO
    Private frmFeeSvc As frmFeeSvc
    Private frmTurAccting As frmTurAccting
    Private frmLimo As frmLimo
    Private frmMisc As frmMisc
    ''' <summary>
    ''' These host objects come from the k1aHostToolKit import and are kept as fields so that later
    ''' commands can reuse one session.
    ''' </summary>
    Private oSessions As HostSessions
    Private oResp As HostResponse
    Private oCresp As CHostResponse
    Private oHosts As Hosts
    Private oHost As Host
    Private strCmd As String
    Private resptest As String
    Private ans As String
    Private bkg As clsBkg
    Private version As String
    ''' <summary>
    ''' Long is a 64-bit integer that defaults to 0, so a version comparison made before these are
    ''' loaded sees zero.
    ''' </summary>
    Private vernum As Long
    Private releasenum As Long
    Private releasedversion As String
    Private capsuccess As Boolean
    Private PrintFont As System.Drawing.Font
    ''' <summary>
    ''' A StreamReader keeps its file open until it is closed or disposed.
    ''' </summary>
    Private FiletoPrint As System.IO.StreamReader
    Private amkey As k1aHostConstantsLib.AmaKeyValues
    ''' <summary>
    ''' With WithEvents, assigning a new object to one of these fields moves any Handles-bound
    ''' handlers to that object and detaches them from the old one.
    ''' </summary>
    Friend WithEvents mnuVDTourVendorsToolStripMIDel As ToolStripMenuItem
    Friend WithEvents mnuVDNonARCAirToolStripMIDel As ToolStripMenuItem
    Friend WithEvents mnuVDInsuranceToolStripMIDel As ToolStripMenuItem
    Friend WithEvents mnuVDConsolidatorToolStripMIDel As ToolStripMenuItem
    Friend WithEvents btnCapture As Button
    ''' <summary>
    ''' Declared WithEvents so that a handler can be bound to this PrintDocument's events with a
    ''' Handles clause.
    ''' </summary>
    Friend WithEvents pd As PrintDocument
    Friend WithEvents ToolStripStatusLabel5 As ToolStripStatusLabel
    Friend WithEvents mnuCheckForUpdatesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tcMenu As TabControl
    Friend WithEvents tpMain As TabPage
    Friend WithEvents tpCustom As TabPage
    Friend WithEvents lbErr As Label
    ''' <summary>
    ''' Declared WithEvents so that a Tick handler can be bound with a Handles clause.
    ''' </summary>
    Friend WithEvents Timer1 As Timer
    Friend WithEvents btnMisc As Button
    Friend WithEvents btnLimo As Button
    Friend WithEvents mnuFareCodesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents mnuFareCodeAdd As ToolStripMenuItem
    Friend WithEvents mnuFareCodeMod As ToolStripMenuItem
    Friend WithEvents mnuFareCodeDel As ToolStripMenuItem
    Friend WithEvents btnFareSave As Button
    Friend WithEvents btnRetention As Button
    Friend WithEvents TTBindingSource As BindingSource
    Friend WithEvents btnAncillary As Button
    Friend WithEvents mnuVAServiceFeeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents mnuVMServiceFeeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents mnuVDServiceFeeToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A typed DataSet instance, available for binding by sources such as TTBindingSource.
    ''' </summary>
    Friend WithEvents DataSet11 As DataSet1

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblMenu As System.Windows.Forms.Label
    Friend WithEvents btnCruise As System.Windows.Forms.Button
    Friend WithEvents btnTour As System.Windows.Forms.Button
    Friend WithEvents btnInsure As System.Windows.Forms.Button
End Class
