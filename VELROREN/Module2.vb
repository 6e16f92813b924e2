' Defines record layouts for drawing data (header, line, arc, stamp and character records) and
' lookup functions that turn stored numeric or text codes into display names or combo box
' positions. Every table lookup scans a module-level table from position 1 up to its count and
' stops at the first matching key. Each lookup delivers its result through the ByRef i_return
' argument. The combo index lookups report a 0-based position, which matches a combo item only
' when the box was filled in table order.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Module Module2
	' KOSTM.BAS --- 項目配列要素定義／間接参照用コンボＢＯＸインデクス設定ルーチン群(初期設定時) --

	Public Const ROW_HEIGHT As Short = 250
	''' <summary>
	''' Font weights on the standard Windows GDI scale from 0 to 900; aliases such as FW_NORMAL and
	''' FW_REGULAR share a value.
	''' </summary>
	Public Const FW_DONTCARE As Short = 0
	Public Const FW_THIN As Short = 100
	Public Const FW_EXTRALIGHT As Short = 200
	Public Const FW_ULTRALIGHT As Short = 200
	Public Const FW_LIGHT As Short = 300
	Public Const FW_NORMAL As Short = 400
	Public Const FW_REGULAR As Short = 400
	Public Const FW_MEDIUM As Short = 500
	Public Const FW_SEMIBOLD As Short = 600
	Public Const FW_DEMIBOLD As Short = 600
	Public Const FW_BOLD As Short = 700
	Public Const FW_EXTRABOLD As Short = 800
	Public Const FW_ULTRABOLD As Short = 800
	Public Const FW_HEAVY As Short = 900
	Public Const FW_BLACK As Short = 900
    
	''' <summary>
	''' Initialize must run before Contents is read or written, because it allocates the byte
	''' buffer.
	''' </summary>
	Public Structure Over2ThDataRecType
		Dim No As Short
		Dim Kind As Short
		Dim Contents As ContentsType
		Public Sub Initialize()
			Contents.Initialize()
		End Sub
	End Structure
	
	
	Public Structure CharInfoType
		'UPGRADE_ISSUE: 定数 MAX_CHARS では固定長文字列を Structure で使用しないでください。Structure の文字列を定数の長さに合わせるには、ArrayType 属性を使用する必要があります。詳細は、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="C429C3A5-5D47-4CD9-8F51-74A1616405DC"' をクリックしてください。
		<VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public Word() As Char 'UPGRADE_WARNING: 固定長文字列の末尾に Null 文字が自動的に追加されるようになりました。'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="0EED7F0C-CF33-40D0-90D3-6BE629E15F33"' をクリックしてください。
		Dim Ang As Short
		Dim rad As Short
		Dim dspAng As Short
		Dim dspRad As Short
		
		Dim dspHeight As Short
		Dim dspWidth As Short
		Dim dspWeight As Short
		Dim dspX As Short
		Dim dspY As Short
	End Structure
	
	''' <summary>
	''' An arc stored as start point (Sx, Sy), centre (Cx, Cy) and end point (Ex, Ey).
	''' </summary>
	Public Structure DataRecCircleType
		Dim LineKind As Short
		Dim LineColor As Short
		Dim Sx As Double
		Dim Sy As Double
		Dim Cx As Double
		Dim Cy As Double
		Dim Ex As Double
		Dim Ey As Double
	End Structure
	
	Public Structure DataRecLineType
		Dim LineKind As Short
		Dim LineColor As Short
		Dim Sx As Double
		Dim Sy As Double
		Dim Ex As Double
		Dim Ey As Double
	End Structure
	
	Public Structure DataRecStampType
		Dim LineColor As Short
		'UPGRADE_ISSUE: 定数 MAX_WORD_NAME では固定長文字列を Structure で使用しないでください。Structure の文字列を定数の長さに合わせるには、ArrayType 属性を使用する必要があります。詳細は、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="C429C3A5-5D47-4CD9-8F51-74A1616405DC"' をクリックしてください。
		<VBFixedString(1), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=1)> Public Word() As Char 'UPGRADE_WARNING: 固定長文字列の末尾に Null 文字が自動的に追加されるようになりました。'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="0EED7F0C-CF33-40D0-90D3-6BE629E15F33"' をクリックしてください。
		Dim Sy As Double
		Dim Sx As Double
	End Structure
	
	''' <summary>
	''' Header record holding item counts and the bounding box as minimum and maximum X and Y.
	''' </summary>
	Public Structure FirstDataRecType '外形図データファイル用
		Dim Kind As Short
		Dim AllItemCnt As Short
		Dim KanaEqpCnt As Short
		Dim ItaEqpCnt As Short
		Dim KanaMinX As Double
		Dim KanaMinY As Double
		Dim KanaMaxX As Double
		Dim KanaMaxY As Double
	End Structure
	
	Public Structure IndexKIInfoType
		Dim CharColor As Integer
		Dim CharHeight As Double
		Dim CharWidth As Double
		'UPGRADE_WARNING: 配列 Chars の下限が 1 から 0 に変更されました。'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="0F1C9BE1-DCD8-44B6-B18D-FE8B3D3DA6E6"' をクリックしてください。
		'UPGRADE_WARNING: 引数 arr の下限 が 1 であると想定されます。'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="4C2609BD-D794-4FC9-A1CB-B3B3710F3870"' をクリックしてください。
		Dim Chars() As CharInfoType
		Dim CharsCnt As Short
	End Structure
#Region "テーブルインデクス設定ルーチン"
	'データベースの項目に対応するコンボボックスの使用DB表示文字列を返す
	Function GetUsesDBOfCmb(ByRef i_cmb As System.Windows.Forms.ComboBox) As String
		
		Dim i As Short
		
		' Matches the combo's visible text against each entry's Data and returns a code built from
		' the matching Key.
		For i = 1 To UsesxTblCnt
			If Trim(UsesxTbl(i).Data) = Trim(i_cmb.Text) Then
				' Prefixing a space guarantees one character, so Key "AB" gives "B" and an empty
				' Key gives " ".
				GetUsesDBOfCmb = Right(Space(1) & UsesxTbl(i).key, 1)
				Exit Function
			End If
		Next 
		' No matching entry yields a single space rather than an empty string.
		GetUsesDBOfCmb = Space(1)
		
	End Function
	'電試区分のインデックス取得
    Function GetRszxCmbIdxByDB(ByRef i_rdz_cmb As System.Windows.Forms.ComboBox, ByRef i_rszx As Short, ByRef i_return As Integer) As Integer
		
		Dim i As Short
		
		' -1 signals no match; callers must check for it before using the value as an index.
		i_return = -1
		For i = 1 To RszxTblCnt
            If Trim(RszxTbl(i).key) = Trim(CStr(i_rszx)) Then
                ' Converts the 1-based table position to a 0-based combo index, so a match at
                ' position 3 gives 2.
                i_return = i - 1
                Exit For
            End If
        Next i

	End Function
	
	'出退館のインデックス設定 (入力フィールドの名称を返す)
    Function GetAirbswxStrOfDB(ByRef i_airbswx As Short, ByRef i_return As String) As String
		
		Dim i As Short
		
		For i = 1 To AirbswxTblCnt
            ' Matches by number rather than text, so keys that differ only in spacing or format
            ' can still match.
            If MyVal(AirbswxTbl(i).key) = i_airbswx Then
                i_return = Trim(AirbswxTbl(i).Data)
                Exit Function
            End If
        Next i
        ' On a miss, i_return keeps whatever the caller passed in.
        Return ""
		
	End Function
	
	'遮断直列のインデックス設定 (入力フィールドの名称を返す)
    Function GetShasbcdxStrOfDB(ByRef i_shapex As Short, ByRef i_shasbcdx As Short, ByRef i_return As String) As String
		
		Dim st_shasbcdx As String
		
        ' Shape code 0 yields an empty name without touching the table. Any other pair of codes
        ' must lie within the bounds of the two-dimensional table, which is indexed by shape and
        ' then by series code.
        If i_shapex = 0 Then
            Return ""
        End If
        i_return = Trim(ShasbcdxTbl(i_shapex, i_shasbcdx))
    End Function
	
	'並列設備の各回線設定 (入力フィールドの名称を返す) 2000.10.02
    Function GetEctlswxStrOfDB(ByRef i_ectlswx As Short, ByRef i_return As String) As String
		
		Dim st_ectlswx As String
		
		Dim i As Short
		
		For i = 1 To EctlswxTblCnt
            If MyVal(EctlswxTbl(i).key) = i_ectlswx Then
                i_return = Trim(EctlswxTbl(i).Data)
                Exit Function
            End If
        Next i
        Return ""
	End Function
	
	'機種のインデックス取得
    Function GetKidxCmbIdxByDB(ByRef i_kidx_cmb As System.Windows.Forms.ComboBox, ByRef i_kidx As Short, ByRef i_return As Integer) As Short
		
		Dim i As Short
		
		i_return = -1
		' Unlike the other lookups, this scans the combo's own items by ItemData. It starts at 0,
		' so the position found is directly usable.
		For i = 0 To i_kidx_cmb.Items.Count - 1
            If VB6.GetItemData(i_kidx_cmb, i) = i_kidx Then
                i_return = i
                Exit For
            End If
        Next i
	End Function
	
    Function GetKidxStrOfDB(ByRef i_kidx As Short, ByRef i_return As String) As String

        Dim st_kidx As String
        Dim i As Short

        ' Converted once so the text comparison inside the loop does not repeat it. Code 7 becomes
        ' "7", which matches a key stored as " 7".
        st_kidx = Trim(CStr(i_kidx))

        For i = 1 To KidxTblCnt
            If Trim(KidxTbl(i).key) = st_kidx Then
                i_return = Trim(KidxTbl(i).Data)
                Exit Function
            End If
        Next i

        Return ""

    End Function

    Function GetRszxStrOfDB(ByRef i_rangezx As Short, ByRef i_return As String) As String

        Dim i As Short

        ' On a miss the loop just ends and i_return is left as the caller passed it.
        For i = 1 To RszxTblCnt
            If MyVal(RszxTbl(i).key) = i_rangezx Then
                i_return = Trim(RszxTbl(i).Data)
                Exit For
            End If
        Next i

    End Function

    Function GetShapexStrOfDB(ByRef i_shapex As Short, ByRef i_return As String) As String

        Dim i As Short

        For i = 1 To ShapexTblCnt
            If MyVal(ShapexTbl(i).key) = i_shapex Then
                i_return = Trim(ShapexTbl(i).Data)
                Exit Function
            End If
        Next i
        Return ""
    End Function

    Function GetUsesxStrOfDB(ByRef i_usesx As String, ByRef i_return As String) As String

        Dim i As Short
        Dim st_usesx As String

        ' Appending a space before trimming turns a Nothing argument into "", so the comparison
        ' never sees Nothing.
        st_usesx = Trim(i_usesx & Space(1))
        ' Cleared first so that a miss reports an empty name.
        i_return = ""
        For i = 1 To UsesxTblCnt
            If Trim(UsesxTbl(i).key) = st_usesx Then
                i_return = Trim(UsesxTbl(i).Data)
                Exit For
            End If
        Next i

    End Function

    Function GetUsesCmbIdxByDB(ByRef i_uses_cmb As System.Windows.Forms.ComboBox, ByRef i_usesx As String, ByRef i_return As Integer) As Short

        Dim i As Short

        i_return = -1
        For i = 1 To UsesxTblCnt
            ' Same position-minus-one mapping as the other combo index lookups.
            If Trim(UsesxTbl(i).key) = Trim(i_usesx) Then
                i_return = i - 1
                Exit For
            End If
        Next i

    End Function
#End Region

	Public Structure ContentsType
        <VBFixedArray(55)> Dim DataRec() As Byte
        Public Sub Initialize()
            ' ReDim with upper bound 55 gives 56 bytes, indexes 0 to 55, matching the VBFixedArray
            ' size used for file records.
            ReDim DataRec(55)
        End Sub
	End Structure
End Module
