' Partial class for a designer-built form holding a toolbar, OK/Cancel/Apply buttons, labels, a
' shape combo box and a print dialog, plus constants and state for two grids and for drawing. The
' constructor runs InitializeComponent and then fills the toolbar and sets the grid column counts.
' Dispose releases the component container before the base form. The private fields keep edit
' flags, selected grid rows, drawing scale bounds and caption strings for the form's other
' members.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class MainForm
#Region "Windows フォーム デザイナで生成されたコード "
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' InitializeComponent has to come first, because Toolbar1, PNHGrid and DIFGrid are created
	''' there and would still be Nothing if touched earlier.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
		' The toolbar's buttons were held in its lost OcxState: separators at 1 and 5.
		For Each key As String In New String() {"", "ADD", "CHG", "DEL", "", "PRT"}
			Toolbar1.Buttons.Add(key, key)
		Next
		' So were the grids' column counts (21 and 9), read on End even when the grids were never set up.
		PNHGrid.Cols = 21
		DIFGrid.Cols = 9
	End Sub
	
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True only on an explicit Dispose call, so the component container is
		' released on that path alone, while the base form is disposed on every call.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Toolbar1 As AxComctlLib.AxToolbar
	Public WithEvents ApplyBtn As System.Windows.Forms.Button
	Public WithEvents CancelBtn As System.Windows.Forms.Button
	Public WithEvents OkBtn As System.Windows.Forms.Button
	Public WithEvents _Label14_0 As System.Windows.Forms.Label
	Public WithEvents _Label14_1 As System.Windows.Forms.Label
	Public WithEvents _Label14_5 As System.Windows.Forms.Label
	Public WithEvents PNHSeaShapeCmb As System.Windows.Forms.ComboBox
	Public CommonDialog1Print As System.Windows.Forms.PrintDialog
#End Region 
	
	'支線(PNH)排水計画用データ
	Private Const ADD_IDX As Short = 2 'メニューの項目[追加]のインデックス
	Private Const CHG_IDX As Short = 3 'メニューの項目[変更]のインデックス
	Private Const DEL_IDX As Short = 4 'メニューの項目[削除]のインデックス
	Private Const PRT_IDX As Short = 6 'メニューの項目[印刷]のインデックス
	
	''' <summary>
	''' Zero-based, so the branch (PNH) tab is the first tab and the ledger tab the second.
	''' </summary>
	Private Const TAB_IDX_PNH As Short = 0 'タブ:支線のインデックス
	Private Const TAB_IDX_DAI As Short = 1 '      台帳のインデックス
	
	Private TouchedFlg As Boolean
	Private FormLoadFlg As Boolean
	Private ApplyClicked As Boolean
	
	'受け渡しデータ
	Private DoUpdateSPTOLcmtx As Boolean
	Private DoUpdateSPTOLseflgx As Boolean
	Private DoUpdateSPTOLprojhtx As Boolean
	
	''' <summary>
	''' Short limits row numbers to 32767, which is more than enough for a grid of this size.
	''' </summary>
	Private SelectRowPNH As Short '選択されたグリッドの行
	Private SelectRowDIF As Short 'リストボックスで選択された要素
	
	''' <summary>
	''' Has the same value, 10, as MARGIN_Renamed further down, so changing one does not change the
	''' other.
	''' </summary>
	Private Const MARGIN_s As Short = 10
	Private PicScaleRatio As Double
	
	Public SpPara As Double
	
	Public Const DRAW_FORE_COLOR As Integer = &HFF00FF ' 描画色
	''' <summary>
	''' &amp;O0 is an octal literal for zero, which gives black as the trailing comment says.
	''' </summary>
	Public Const DRAW_BACK_COLOR As Short = &O0 'マスタ登録画面の背景(black)
	Public Const DRAW_FORE_REV As Integer = &H118811 '描画色
	Public Const DRAW_BACK_REV As Integer = &HFFC0C0 'マスタ登録画面の背景
	
	Private OutputDestination As Short
	
	Private SHAPE_STR_ALL As String
	Private XSGXLBL_X As String
	Private XSGXLBL_D As String
	Private XSGXLBL_M As String
	Private XSGXLBL_A As String
	
	Private YSGXLBL_Y As String
	Private YSGXLBL_UD As String
	Private YSGXLBL_B As String
	
	Private RSGXLBL_R As String
	Private RSGXLBL_PR As String
	
	' 定型・推の売管 寸法の回転係数
	Private RSZX_A_L_VALUE As Single
	Private RSZX_B_G_VALUE As Single
	Private RSZX_C_H_VALUE As Single
	Private RSZX_D_I_VALUE As Single
	Private RSZX_E_J_VALUE As Single
	Private RSZX_F_K_VALUE As Single
	Private RSZX_M_VALUE As Single
	
	Private DataRecLine As DataRecLineType
	Private DataRecCircle As DataRecCircleType
	Private DataRecStamp As DataRecStampType
	
	Private Const KIND_LINE As Short = 1
	Private Const KIND_CIRCLE As Short = 2
	Private Const KIND_ARC As Short = 3
	Private Const KIND_STRING As Short = 4
	
	Private Const DRAW_COLOR As Integer = &HFF00FF ' 描画色
	Private ObjHeight As Double
	Private ObjWidth As Double
	Private PicScaleMinX As Double ' 外形左
	Private PicScaleMinY As Double ' 外形上
	Private PicScaleMaxX As Double ' 外形右
	Private PicScaleMaxY As Double ' 外形下
	Private PicMarginWidth As Double ' 外形倍率幅
	Private PicMarginHeight As Double ' 外形倍率高さ
	Private Const MARGIN_Renamed As Short = 10 ' 定型外形の回転時の外形合わせマージン
	
	Private GRID_DIFDNMK_STR As String
	Private GRID_DIFSHAPEX_STR As String
	Private GRID_DIFRSZX_STR As String
	Private GRID_DIFXSGX_STR As String
	Private GRID_DIFYSGX_STR As String
	Private GRID_DIFRSGX_STR As String
	Private GRID_DIFANGX_STR As String
	Private GRID_DIFBARX_STR As String
	Private GRID_DIFCMTX_STR As String
	
	Private GRID_PNHTNMK_STR As String
	Private GRID_PNHKIDX_STR As String
	Private GRID_PNHSHAPEX_STR As String
	Private GRID_PNHRSZX_STR As String
	Private GRID_PNHXSGX_STR As String
	Private GRID_PNHYSGX_STR As String
	Private GRID_PNHRSGX_STR As String
	Private GRID_PNHTLANGX_STR As String
	Private GRID_PNHUSES1X_STR As String
	Private GRID_PNHUSES2X_STR As String
	Private GRID_PNHUSES3X_STR As String
	Private GRID_PNHUSES4X_STR As String
	Private GRID_PNHAIRBSWX_STR As String
	Private GRID_PNHSHASBCDX_STR As String
	Private GRID_PNHVIPMCDX_STR As String
	Private GRID_PNHSLTNMX_STR As String
	Private GRID_PNHECTLSWX_STR As String
	Private GRID_PNHAXSPEDX_STR As String
	Private GRID_PNHUDCLMCDX_STR As String
	Private GRID_PNHTBARCDX_STR As String
	Private GRID_PNHTLCMT_STR As String
	
	''' <summary>
	''' PAI uses five decimal places, so angle work that relies on it differs slightly from Math.PI,
	''' by about 2.65e-6 radians per pi.
	''' </summary>
	Private Const PAI As Double = 3.14159
	
	
End Class
