' Declares the designer half of the main MDI form: its WinForms and ActiveX controls, menu items
' and common dialogs, plus native DLL entry points, status and tree-level constants, and per-form
' state fields. The constructor builds every control through InitializeComponent and only then
' fills Toolbar1 with its buttons. Dispose releases the components container before handing over
' to the base form. Option Strict Off permits late-bound calls on the ActiveX controls.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class MDIForm1
	Inherits System.Windows.Forms.Form

	'注: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents CancelBtn As System.Windows.Forms.Button
	Public WithEvents OkBtn As System.Windows.Forms.Button
	Public WithEvents Picture2 As System.Windows.Forms.Panel
	Public WithEvents TreeView1 As AxComctlLib.AxTreeView
	Public WithEvents Label66 As System.Windows.Forms.Label
	Public WithEvents TreeView1Base As System.Windows.Forms.Panel
	Public WithEvents Toolbar1 As AxComctlLib.AxToolbar
	Public WithEvents ModeLbl As System.Windows.Forms.Label
	Public WithEvents Picture1 As System.Windows.Forms.Panel
	''' <summary>
	''' The five common dialogs are plain fields, not WithEvents, so their events can only be wired
	''' with AddHandler, never with a Handles clause.
	''' </summary>
	Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
	Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog
	Public CommonDialog1Font As System.Windows.Forms.FontDialog
	Public CommonDialog1Color As System.Windows.Forms.ColorDialog
	Public CommonDialog1Print As System.Windows.Forms.PrintDialog
	Public WithEvents StatusBar1 As AxComctlLib.AxStatusBar
	Public WithEvents ImageList1 As AxComctlLib.AxImageList
	Public WithEvents ImageList2 As AxComctlLib.AxImageList
	''' <summary>
	''' Menu items are WithEvents so handlers in the other half of this partial class can attach
	''' through Handles clauses.
	''' </summary>
	Public WithEvents B_Add_FENVILIN As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents B_Add_PDL As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents B_Add_MACHINE_D As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents B_Add As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents B_Chg As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents B_Copy As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents sep1 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents B_Del As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents sep11 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents B_End As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents M_File As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents B_Redisplay As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents M_Display As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents H_Topic As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents sep2 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents B_Version As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents M_Help As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Friend WithEvents ImageList_Tree As System.Windows.Forms.ImageList
	''' <summary>
	''' TreeView_window is a Module1.TreeViewEx and ImageList_Tree a WinForms ImageList, held
	''' alongside the ActiveX TreeView1 and the two ActiveX image lists.
	''' </summary>
	Friend WithEvents TreeView_window As Module1.TreeViewEx
	
	''' <summary>
	''' Declare without Ansi or Unicode marshals these String arguments as ANSI and each Integer as
	''' a 32-bit value; each DLL is loaded on its first call, so a missing file fails only at that
	''' call.
	''' </summary>
	Private Declare Sub PclShowVersion Lib "AsisVer.dll" (ByVal app_type As Integer, ByVal ipszVersionFileName As String)
	'L_SHAREPRM.DLL
	Private Declare Function BrirevanL_SharePrmDlg Lib "L_SharePrm.dll" (ByVal mcn_name As String, ByVal mcn_type As Integer) As Integer
	Private Declare Function SMmIjpInfDlg Lib "SDDIJP.dll" (ByVal mcn_name As String) As Integer
	Private Declare Function SMmMjcInfDlg Lib "SDDMJC.dll" (ByVal mcn_name As String) As Integer
	Private Declare Function Cam_AddTime_Cond_Delete Lib "CamAddTimePrm.dll" (ByVal MNane As String) As Integer
	
	''' <summary>
	''' SavedB_ flags are one Boolean per command, named after the B_ menu items; SavedB_Print has
	''' no B_Print item in this class.
	''' </summary>
	Private FormLoadFlg As Boolean
	Private SavedB_Add As Boolean
	Private SavedB_Chg As Boolean
	Private SavedB_Copy As Boolean
	Private SavedB_Del As Boolean
	Private SavedB_Print As Boolean
	
	''' <summary>
	''' Status codes: zero means normal, and both failure codes are negative.
	''' </summary>
	Const DBPROC_STAT_NORMAL As Short = 0
	Const DBPROC_STAT_CHKERR As Short = -1
	Const DBPROC_STAT_FATAL As Short = -999
	
	Const TW_CHILD_OPEN As String = "CHILD_OPN"
	
	'DIMENSION SET 1
	Dim ITEM_NONE As String
	' DIMENSION SET2
	Dim ITEM_MACMT_INF As String
	''' <summary>
	''' Class-level Dim fields are Private and stay Nothing until assigned.
	''' </summary>
	Dim ITEM_LASHD_INF As String
	Dim ITEM_LIBRA_INF As String
	Dim ITEM_SINGLE_HEAD_INF As String
	Dim ITEM_L_SHA_INF As String
	Dim ITEM_NC_INF As String '2002.7.25
	Dim ITEM_CLUMP_INF As String '2002.10.31
	Dim ITEM_WSHOT_INF As String '2003.02.04
	Dim ITEM_TAPIN_INF As String
	Dim ITEM_TAKEOUT_INF As String
	Dim ITEM_HOLDR_INF As String
	Dim ITEM_TRNPT_INF As String
	Dim ITEM_IJP_INF As String
	Dim ITEM_MJC_INF As String
	Dim ITEM_ZENGO_INF As String
	Dim ITEM_HASSINKI_INF As String '2001.06.28SC add
	Dim ITEM_SETUDAN_INF As String '2001.12.26SC add
	Dim ITEM_AROUND_INF As String
	Dim ITEM_REPOCYL_INF As String
	'2006.04.18 ADDST
	Dim ITEM_LASHDOVS_INF As String
	'UPGRADE_NOTE: bTreeHeadclick は、このコードを実行するためには、ユーザーによる再作成が必要な別のプロパティを記憶します。 詳細に関しては、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"' をクリックしてください。
	Public bTreeHeadclick As Boolean = False '2001.04.15TV 抵抗するため(TreeView_BeforeLabelEdit)
	
	' ｳｨﾝﾄﾞｳﾀｲﾄﾙ設定	2003.03.28 追加
	Private CurFormName As String
	''' <summary>
	''' In VB.NET the single As Short types both variables, so each holds -32768 to 32767.
	''' </summary>
	Dim MainWindowPosX, MainWindowPosY As Short
	
	'ツリーの階層とダイアログ表示のポイント(親（コード００）、見出しの場合 pArg.word4="直下に表示するために「<」を記入する
	'見出しの場合 pArg.word4="+"つまり"+"が結果の場合表示する「*」時はすべて表示
	'見出しの場合 pArg.word4="-つまり"-"の場合はその場では表示しない（作成後沸く++_'_-_="_-"見出しワード4）
	'(単身頭矯正とか単身頭追従など同じ見出しを多階層に置く場合使用予定）
	'２階層の内容    pArg.word4="<"を記入する(コード１０など)
	'その下の任意の階層 ">"を記入する
	
	Private Const LEVEL_PARENT As String = "<"
	Private Const LEVEL_MIDASI As String = "#"
	Private Const LEVEL_CHILD As String = ">"
	
	''' <summary>
	''' DebuggerNonUserCode makes the debugger step over this constructor.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
		' The toolbar's buttons were held in its lost OcxState: separators at 1 and 5.
		For Each key As String In New String() {"", "ADD", "CHG", "DEL", "", "CPY"}
			Toolbar1.Buttons.Add(key, key)
		Next
	End Sub
	
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' components is Nothing when the designer created no container components; it is disposed
		' only on an explicit Dispose, not during finalization, while MyBase.Dispose runs in both
		' cases.
		If Disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(Disposing)
	End Sub
	
End Class
