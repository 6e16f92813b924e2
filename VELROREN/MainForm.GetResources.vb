Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Compatibility = Microsoft.VisualBasic.Compatibility
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Fills every caption, tip, heading and mode string from the resource library in hLib. Because
	''' each list is cleared before it is refilled, calling this again reloads the text and pictures
	''' in place.
	''' </summary>
	Public Sub GetResources()
		' The font is set before any text so the new captions use it. Strings 10000 and 10001 are
		' passed exactly as the library returns them.
		SetUpFontName(Me, MyLoadResString(hLib, 10000), MyLoadResString(hLib, 10001))
		
		Me.Text = MyLoadResString(hLib, 10)
		
		'UPGRADE_NOTE: Toolbar オブジェクト Toolbar1.Buttons の既定メンバー を解決できません。詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
		Toolbar1.Buttons(2).ToolTipText = MyLoadResString(hLib, 21) '追加
		'UPGRADE_NOTE: Toolbar オブジェクト Toolbar1.Buttons の既定メンバー を解決できません。詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
		Toolbar1.Buttons(3).ToolTipText = MyLoadResString(hLib, 22) '変更
		'UPGRADE_NOTE: Toolbar オブジェクト Toolbar1.Buttons の既定メンバー を解決できません。詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
		Toolbar1.Buttons(4).ToolTipText = MyLoadResString(hLib, 23) '削除
		'UPGRADE_NOTE: Toolbar オブジェクト Toolbar1.Buttons の既定メンバー を解決できません。詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"' をクリックしてください。
		Toolbar1.Buttons(6).ToolTipText = MyLoadResString(hLib, 25) '印刷
		
		mnuFile.Text = MyLoadResString(hLib, 30) 'ファイル
		E_Add.Text = MyLoadResString(hLib, 31) '追加
		E_Chg.Text = MyLoadResString(hLib, 32) '変更
		E_Del.Text = MyLoadResString(hLib, 33) '削除
		E_End.Text = MyLoadResString(hLib, 34) '終了
		M_Disp.Text = MyLoadResString(hLib, 35) '表示
		V_Refresh.Text = MyLoadResString(hLib, 36) '最新の情報に更新
		
		M_Print.Text = MyLoadResString(hLib, 37) '印刷スタイル
		F_PrintPrev.Text = MyLoadResString(hLib, 38) '印刷プレビュー
		F_PrintOut.Text = MyLoadResString(hLib, 39) '印刷
		
		mnuHelpItem.Text = MyLoadResString(hLib, 40) 'ヘルプ
		mnuHelpItem_topic.Text = MyLoadResString(hLib, 41) 'ヘルプ項目(&H)
		mnuHelpItem_ver.Text = MyLoadResString(hLib, 42) 'バージョン情報(&A)...
		
		ApplyBtn.Text = MyLoadResString(hLib, 52) '適用
		CancelBtn.Text = MyLoadResString(hLib, 51) 'キャンセル
		OkBtn.Text = MyLoadResString(hLib, 50) 'OK
		KanrenBtn.Text = MyLoadResString(hLib, 53) '関連情報
		SituationBtn.Text = MyLoadResString(hLib, 54) '現況
		DIFAllDspBtn.Text = MyLoadResString(hLib, 55) '個別一括表示
		' Both buttons take string 55, so changing that string changes both.
		PNHAllDspBtn.Text = MyLoadResString(hLib, 55) '個別一括表示
		' The resource order is reversed here: index 1 gets string 57 and index 0 gets string 58.
		' The same holds for OptPNHectlswx.
		OptPNHairbswx(1).Text = MyLoadResString(hLib, 57) '有
		OptPNHairbswx(0).Text = MyLoadResString(hLib, 58) '無
		OptPNHectlswx(1).Text = MyLoadResString(hLib, 57) '有
		OptPNHectlswx(0).Text = MyLoadResString(hLib, 58) '無
		
		'パンチ抜型 タブ
		'枠１ タブ
		Label11(2).Text = MyLoadResString(hLib, 73) '自動計測
		Label5(0).Text = MyLoadResString(hLib, 87) '鏡面取り
		'枠２タブ
		Label11(1).Text = MyLoadResString(hLib, 61) 'Ｘ寸法
		Label12(0).Text = MyLoadResString(hLib, 65) 'Ｙ寸法
		Label13(0).Text = MyLoadResString(hLib, 68) 'Ｒ寸法
		Label19(0).Text = MyLoadResString(hLib, 70) 'タイル枠（ｚ）寸法
		Label20(0).Text = MyLoadResString(hLib, 72) '鏡面タイプ
		Label2(0).Text = MyLoadResString(hLib, 88) '建具納まり
		Label7(0).Text = MyLoadResString(hLib, 71) '見込寸法
		'枠３タブ
		Label3(0).Text = MyLoadResString(hLib, 85) '金具取付タイプ
		Label11(0).Text = MyLoadResString(hLib, 73) '自動計測
		
		' Uses string 88, like Label2(0), so both labels change together.
		Label2(19).Text = MyLoadResString(hLib, 88) '納まり
		Label3(18).Text = MyLoadResString(hLib, 82) '通し納まりマージン
		Label4(17).Text = MyLoadResString(hLib, 76) 'アンカー納まりマージン
		PNHtlangxLbl.Text = MyLoadResString(hLib, 74) '可動範囲（転倒防止桟）

		Label6(15).Text = MyLoadResString(hLib, 81) '走行巾マージン
		
		Label7(14).Text = MyLoadResString(hLib, 80) '接地高さマージン
		
		Label8(13).Text = MyLoadResString(hLib, 78) '戸先マージン
		
		Label9(12).Text = MyLoadResString(hLib, 77) '建具吊込足裏間隔(F.S発生)
		
		Label10(11).Text = MyLoadResString(hLib, 75) '建具吊込足裏間隔(F.S消失)
		
		PNHxsgxLbl.Text = MyLoadResString(hLib, 61) 'X寸法
		PNHysgxLbl.Text = MyLoadResString(hLib, 65) 'Y寸法
		PNHrsgxLbl.Text = MyLoadResString(hLib, 68) 'R寸法
		
		Label15(6).Text = MyLoadResString(hLib, 84) '金具取付寸法
		
		Label16(5).Text = MyLoadResString(hLib, 83) '建具吊手位置
		
		Label18(3).Text = MyLoadResString(hLib, 79) '取手部空き

		Label20(1).Text = MyLoadResString(hLib, 72) '鏡面タイプ
		Label19(2).Text = MyLoadResString(hLib, 70) 'タイル枠（ｚ）寸法
		
		Label14(6).Text = MyLoadResString(hLib, 70) 'タイル枠（ｚ）寸法
		Label14(5).Text = MyLoadResString(hLib, 70) 'タイル枠（ｚ）寸法
		Label14(4).Text = MyLoadResString(hLib, 72) '鏡面タイプ
		Label14(3).Text = MyLoadResString(hLib, 73) '自動計測
		Label14(1).Text = MyLoadResString(hLib, 73) '自動計測
		Label14(0).Text = MyLoadResString(hLib, 72) '鏡面タイプ
		Label14(2).Text = MyLoadResString(hLib, 59) '点検口
		
		' Only stored here. Whatever shows shape text reads this variable.
		SHAPE_STR_ALL = MyLoadResString(hLib, 60) 'パンチ抜型 形状（記号付 全て）
		
		' Several strings are kept for one X field so the label can be swapped at run time. Only
		' the variables are set here.
		XSGXLBL_X = MyLoadResString(hLib, 61) 'Ｘ寸法
		XSGXLBL_D = MyLoadResString(hLib, 62) 'Ｄ寸法
		XSGXLBL_M = MyLoadResString(hLib, 63) '見込寸法
		XSGXLBL_A = MyLoadResString(hLib, 64) 'Ａ寸法
		YSGXLBL_Y = MyLoadResString(hLib, 65) 'Ｙ寸法
		YSGXLBL_UD = MyLoadResString(hLib, 66) 'ＵｐＤｏｗｎ寸法
		YSGXLBL_B = MyLoadResString(hLib, 67) 'Ｂ寸法
		RSGXLBL_R = MyLoadResString(hLib, 68) 'Ｒ寸法
		RSGXLBL_PR = MyLoadResString(hLib, 89) 'Ｐ・Ｒ寸法
		
		' Grid headings reuse string numbers that labels above also use; for example 70 also fills
		' Label19 and Label14. Editing one string in the library changes every place that uses it,
		' whatever the inline comment says.
		GRID_DIFDNMK_STR = MyLoadResString(hLib, 70) 'ｿｰﾀｰ区分
		GRID_DIFSHAPEX_STR = MyLoadResString(hLib, 72) '鏡面タイプ
		GRID_DIFRSZX_STR = MyLoadResString(hLib, 73) '自動計測
		GRID_DIFXSGX_STR = MyLoadResString(hLib, 61) 'Ｘ寸法
		GRID_DIFYSGX_STR = MyLoadResString(hLib, 65) 'Ｙ寸法
		GRID_DIFRSGX_STR = MyLoadResString(hLib, 68) 'Ｒ寸法
		GRID_DIFANGX_STR = MyLoadResString(hLib, 87) '鏡面取り
		GRID_DIFBARX_STR = MyLoadResString(hLib, 86) '補助バー発生
		GRID_DIFCMTX_STR = MyLoadResString(hLib, 88) 'コメント
		
		GRID_PNHTNMK_STR = MyLoadResString(hLib, 70) 'ｿｰﾀｰ区分
		GRID_PNHKIDX_STR = MyLoadResString(hLib, 71) '木表面指定
		GRID_PNHSHAPEX_STR = MyLoadResString(hLib, 72) '鏡面タイプ
		GRID_PNHRSZX_STR = MyLoadResString(hLib, 73) '自動計測
		GRID_PNHXSGX_STR = MyLoadResString(hLib, 61) 'Ｘ寸法
		GRID_PNHYSGX_STR = MyLoadResString(hLib, 65) 'Ｙ寸法
		GRID_PNHRSGX_STR = MyLoadResString(hLib, 68) 'Ｒ寸法
		GRID_PNHTLANGX_STR = MyLoadResString(hLib, 74) '可動範囲（転倒防止桟）
		GRID_PNHUSES1X_STR = MyLoadResString(hLib, 75) '幅方向吊込足裏間隔(F.S消失)
		GRID_PNHUSES2X_STR = MyLoadResString(hLib, 76) '幅方向吊込足裏間隔(F.S発生)
		GRID_PNHUSES3X_STR = MyLoadResString(hLib, 77) '速度方向吊込足裏間隔
		GRID_PNHUSES4X_STR = MyLoadResString(hLib, 78) '速度は方向吊込足裏間隔
		GRID_PNHAIRBSWX_STR = MyLoadResString(hLib, 79) '取手部空き
		GRID_PNHSHASBCDX_STR = MyLoadResString(hLib, 80) '接地高さマージン
		GRID_PNHVIPMCDX_STR = MyLoadResString(hLib, 81) '走行巾マージン
		GRID_PNHSLTNMX_STR = MyLoadResString(hLib, 82) '通し納まりマージン
		GRID_PNHECTLSWX_STR = MyLoadResString(hLib, 83) '建具吊手位置
		GRID_PNHAXSPEDX_STR = MyLoadResString(hLib, 84) '金具取付寸法
		GRID_PNHUDCLMCDX_STR = MyLoadResString(hLib, 85) 'アンカー納まりマージン
		GRID_PNHTBARCDX_STR = MyLoadResString(hLib, 86) 'Ｕの字に補強を入れる
		GRID_PNHTLCMT_STR = MyLoadResString(hLib, 88) 'コメント
		
		' Only stored; the tab captions are not applied here.
		TAB0_CAPTION = MyLoadResString(hLib, 300) 'フリー補強桟
		TAB1_CAPTION = MyLoadResString(hLib, 301) '吊手桟
		
		' Strings 21 to 23 are shared with the toolbar tips and the menu-free mode names, so the
		' mode text and the button tips always match.
		MODE_STR_DSP = MyLoadResString(hLib, 20) '表示
		MODE_STR_ADD = MyLoadResString(hLib, 21) '追加
		MODE_STR_CHG = MyLoadResString(hLib, 22) '変更
		MODE_STR_DEL = MyLoadResString(hLib, 23) '削除
		MODE_STR_CPY = MyLoadResString(hLib, 24) '複写
		
		' Both print titles use string 302.
		PRINT_PUNCH_LIST_TITLE = MyLoadResString(hLib, 302) 'パンチ抜型台帳
		PRINT_DAICT_LIST_TITLE = MyLoadResString(hLib, 302) 'パンチ抜型台帳
		
		' Clearing first lets a repeat call add the same keys again. Otherwise the old entries
		' would still be in the list when the keys are added a second time.
		ShapexImageList.ListImages.Clear()
		
		' The empty Catch hides any load failure. Images added before the failure stay in the
		' list, the rest are skipped, and no error reaches the caller.
		Try 
			With ShapexImageList.ListImages
				' Keys are added in alphabetical order, so an entry's position follows its key.
				' Look images up by key, not by position.
				.Add( , "BR", Compatibility.VB6.ImageToIPictureDisp(MyLoadResPicture(Me.Handle.ToInt32, hLib, 540))) '横用
				.Add( , "CR", Compatibility.VB6.ImageToIPictureDisp(MyLoadResPicture(Me.Handle.ToInt32, hLib, 541))) '横用
				.Add( , "DD", Compatibility.VB6.ImageToIPictureDisp(MyLoadResPicture(Me.Handle.ToInt32, hLib, 542))) '横用
				.Add( , "KI", Compatibility.VB6.ImageToIPictureDisp(MyLoadResPicture(Me.Handle.ToInt32, hLib, 543))) '横用
				.Add( , "NONE", Compatibility.VB6.ImageToIPictureDisp(MyLoadResPicture(Me.Handle.ToInt32, hLib, 544))) '横用
				.Add( , "OB", Compatibility.VB6.ImageToIPictureDisp(MyLoadResPicture(Me.Handle.ToInt32, hLib, 545))) '横用
				.Add( , "RE", Compatibility.VB6.ImageToIPictureDisp(MyLoadResPicture(Me.Handle.ToInt32, hLib, 546))) '横用
				.Add( , "RO", Compatibility.VB6.ImageToIPictureDisp(MyLoadResPicture(Me.Handle.ToInt32, hLib, 547))) '横用
				.Add( , "RR", Compatibility.VB6.ImageToIPictureDisp(MyLoadResPicture(Me.Handle.ToInt32, hLib, 548))) '横用
				.Add( , "SD", Compatibility.VB6.ImageToIPictureDisp(MyLoadResPicture(Me.Handle.ToInt32, hLib, 549))) '横用
				.Add( , "SQ", Compatibility.VB6.ImageToIPictureDisp(MyLoadResPicture(Me.Handle.ToInt32, hLib, 550))) '横用
				.Add( , "TP", Compatibility.VB6.ImageToIPictureDisp(MyLoadResPicture(Me.Handle.ToInt32, hLib, 551))) '横用
				.Add( , "TR", Compatibility.VB6.ImageToIPictureDisp(MyLoadResPicture(Me.Handle.ToInt32, hLib, 552))) '横用
			End With
		Catch E As Exception
		End Try
		
		' Unlike the list above, this is not inside a Try, so a failed load here stops the method.
		' Clearing first keeps the keys and positions the same on every call.
		ImageShapeList.Images.Clear()
		' The order and key set differ from ShapexImageList, so positions in the two lists do not
		' match. Keys NONE, CP, SP, SE and IT all use picture 544.
		ImageShapeList.Images.Add("NONE", MyLoadResPicture(Me.Handle.ToInt32, hLib, 544)) '横用 none
		ImageShapeList.Images.Add("RO", MyLoadResPicture(Me.Handle.ToInt32, hLib, 547)) '横用 角 正方形
		ImageShapeList.Images.Add("SQ", MyLoadResPicture(Me.Handle.ToInt32, hLib, 550)) '横用 正方形
		ImageShapeList.Images.Add("OB", MyLoadResPicture(Me.Handle.ToInt32, hLib, 545)) '横用 楕円
		ImageShapeList.Images.Add("RE", MyLoadResPicture(Me.Handle.ToInt32, hLib, 546)) '横用 角 長方形
		ImageShapeList.Images.Add("CP", MyLoadResPicture(Me.Handle.ToInt32, hLib, 544)) '横用 R&P
		ImageShapeList.Images.Add("DD", MyLoadResPicture(Me.Handle.ToInt32, hLib, 542)) '横用
		ImageShapeList.Images.Add("SD", MyLoadResPicture(Me.Handle.ToInt32, hLib, 549)) '横用
		ImageShapeList.Images.Add("BR", MyLoadResPicture(Me.Handle.ToInt32, hLib, 540)) '横用
		ImageShapeList.Images.Add("RR", MyLoadResPicture(Me.Handle.ToInt32, hLib, 548)) '横用
		ImageShapeList.Images.Add("SP", MyLoadResPicture(Me.Handle.ToInt32, hLib, 544)) '横用 正方形パンチ
		ImageShapeList.Images.Add("TP", MyLoadResPicture(Me.Handle.ToInt32, hLib, 551)) '横用 正方形
		ImageShapeList.Images.Add("SE", MyLoadResPicture(Me.Handle.ToInt32, hLib, 544)) '横用
		ImageShapeList.Images.Add("KI", MyLoadResPicture(Me.Handle.ToInt32, hLib, 543)) '横用
		ImageShapeList.Images.Add("CR", MyLoadResPicture(Me.Handle.ToInt32, hLib, 541)) '横用
		ImageShapeList.Images.Add("TR", MyLoadResPicture(Me.Handle.ToInt32, hLib, 552)) '横用
		ImageShapeList.Images.Add("IT", MyLoadResPicture(Me.Handle.ToInt32, hLib, 544)) '横用 inlay T
	End Sub
End Class
