' Lays out the form's label-and-textbox pairs from the per-item table mudt項目Data, with one Select
' Case branch for each item number from 1 to 39. For each item it hides the controls and clears
' that item's entry in both mbln有効 and gobjSystm.mbln有効. If the item's mintLevel is positive and
' reaches gintIni端末Level or gintIni担当Level, it then shows the controls, copies the caption, row,
' columns and tab settings, in some cases copies Tag, and sets both flags True. Each branch writes
' the two flag arrays in pairs, so after the loop they agree for every handled item. sub最後のテキスト is
' called only after the loop finishes. Option Strict Off applies, so assignments from layout
' fields into control properties use implicit conversion wherever the types differ.
Option Strict Off
Option Explicit On

Partial Public Class mFrmMT1201
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Rebuilds the layout from scratch on every call. Each handled item is hidden and flagged
	''' invalid before its level is tested, so a field that passed on an earlier call but fails now
	''' ends up hidden. A hidden item keeps the Top, Left, TabIndex and TabStop it had before,
	''' because those are written only on the show path.
	''' </summary>
	Private Sub subTextProp()
		
		' Loop counter, and the shared index into mudt項目Data and both mbln有効 arrays; the branches
		' for items 33 through 39 also assign to it.
		Dim i As Integer
		
		' Runs from 1 to mintMax_項目. A number with no matching Case, such as anything above 39,
		' falls through and leaves its flags and controls as they were. If mintMax_項目 is below 39,
		' the higher items are not laid out here. If it is below 1, the body never runs and only
		' sub最後のテキスト is called.
		For i = 1 To mintMax_項目
			
			' Each branch names its own controls, so the item number alone ties a row of
			' mudt項目Data to a particular label and textbox; renumbering items means changing both
			' the table and the Case labels.
			Select Case i
				' Item 1 bypasses the level tests: it is shown and placed whatever mintLevel
				' holds, including zero or negative values.
				Case 1 '会社番号
					' The flags are cleared here and set again at the end of this branch, so item
					' 1 always finishes with both entries True.
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					lbl会社番号.Visible = True
					' The caption comes from mstrName in the layout data, replacing whatever text
					' the label had before.
					lbl会社番号.Text = mudt項目Data(i).mstrName
					lbl会社番号.Top = mudt項目Data(i).mintLine
					lbl会社番号.Left = mudt項目Data(i).mintPos1
					txt会社番号.Visible = True
					txt会社番号.Top = mudt項目Data(i).mintLine
					txt会社番号.Left = mudt項目Data(i).mintPos2
					' The comment label goes on the item's row at the third column, mintPos3, but
					' its Visible property is never touched here, so it keeps its existing
					' visibility.
					lbl会社コメント.Top = mudt項目Data(i).mintLine
					lbl会社コメント.Left = mudt項目Data(i).mintPos3
					' TabIndex comes straight from mintIndex, so the table, not the control order,
					' decides where the box falls in the tab sequence.
					txt会社番号.TabIndex = mudt項目Data(i).mintIndex
					' The table's tab-stop value is assigned and then immediately overwritten, so
					' after this method the company-number box is never a tab stop, whatever
					' mintTabStop holds.
					txt会社番号.TabStop = mudt項目Data(i).mintTabStop
					txt会社番号.TabStop = False
					
					gobjSystm.mbln有効(i) = True
					mbln有効(i) = True
					
				' From item 2 on, every branch follows one pattern: hide, clear both flags, skip
				' if the level is non-positive, then show and place the controls only if the level
				' test passes.
				Case 2 '会社名
					lbl会社名.Visible = False
					txt会社名.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					' A level of zero or below switches the item off. GoTo NextLoop jumps straight
					' to Next, leaving the controls hidden and both flags False.
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					' Or evaluates both comparisons, and either one is enough. Example: mintLevel
					' 3 with terminal level 5 and staff level 2 gives 3 >= 5 False and 3 >= 2
					' True, so the field is shown. With both levels at 4, the field stays hidden
					' and its flags stay False.
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl会社名.Visible = True
						lbl会社名.Text = mudt項目Data(i).mstrName
						' The label and box share mintLine as Top so they sit on one row; mintPos1
						' is the label column and mintPos2 the input column.
						lbl会社名.Top = mudt項目Data(i).mintLine
						lbl会社名.Left = mudt項目Data(i).mintPos1
						txt会社名.Visible = True
						txt会社名.Top = mudt項目Data(i).mintLine
						txt会社名.Left = mudt項目Data(i).mintPos2
						txt会社名.TabIndex = mudt項目Data(i).mintIndex
						' Tab settings are applied only while the box is visible; WinForms does
						' not give focus to invisible controls when tabbing, so a hidden box's
						' stale values do not affect navigation.
						txt会社名.TabStop = mudt項目Data(i).mintTabStop
						
						' The flags become True only after placement, so a True entry means the
						' field was shown by this call.
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 3 '郵便番号
					lbl郵便番号.Visible = False
					txt郵便番号.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl郵便番号.Visible = True
						txt郵便番号.Visible = True
						lbl郵便番号.Text = mudt項目Data(i).mstrName
						lbl郵便番号.Top = mudt項目Data(i).mintLine
						txt郵便番号.Top = mudt項目Data(i).mintLine
						lbl郵便番号.Left = mudt項目Data(i).mintPos1
						txt郵便番号.Left = mudt項目Data(i).mintPos2
						txt郵便番号.TabIndex = mudt項目Data(i).mintIndex
						txt郵便番号.TabStop = mudt項目Data(i).mintTabStop
						' Item 3 is the only branch that assigns NnsOnlyChar, giving it the digits
						' 0 to 9 plus the hyphen. It is assigned each time the field is shown and
						' is not reset when the field is hidden.
						txt郵便番号.NnsOnlyChar = "0123456789-"
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 4 '住所１
					lbl住所1.Visible = False
					txt住所1.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl住所1.Visible = True
						txt住所1.Visible = True
						lbl住所1.Text = mudt項目Data(i).mstrName
						lbl住所1.Top = mudt項目Data(i).mintLine
						txt住所1.Top = mudt項目Data(i).mintLine
						lbl住所1.Left = mudt項目Data(i).mintPos1
						txt住所1.Left = mudt項目Data(i).mintPos2
						txt住所1.TabIndex = mudt項目Data(i).mintIndex
						txt住所1.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 5 '住所２
					lbl住所2.Visible = False
					txt住所2.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl住所2.Visible = True
						txt住所2.Visible = True
						lbl住所2.Text = mudt項目Data(i).mstrName
						lbl住所2.Top = mudt項目Data(i).mintLine
						txt住所2.Top = mudt項目Data(i).mintLine
						lbl住所2.Left = mudt項目Data(i).mintPos1
						txt住所2.Left = mudt項目Data(i).mintPos2
						txt住所2.TabIndex = mudt項目Data(i).mintIndex
						txt住所2.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				' Items 6 through 19 add nothing beyond the common pattern; only the controls they
				' address differ.
				Case 6 '電話番号
					lbl電話番号.Visible = False
					txt電話番号.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl電話番号.Visible = True
						txt電話番号.Visible = True
						lbl電話番号.Text = mudt項目Data(i).mstrName
						lbl電話番号.Top = mudt項目Data(i).mintLine
						txt電話番号.Top = mudt項目Data(i).mintLine
						lbl電話番号.Left = mudt項目Data(i).mintPos1
						txt電話番号.Left = mudt項目Data(i).mintPos2
						txt電話番号.TabIndex = mudt項目Data(i).mintIndex
						txt電話番号.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 7 'ＦＡＸ
					lblＦＡＸ.Visible = False
					txtＦＡＸ.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lblＦＡＸ.Visible = True
						txtＦＡＸ.Visible = True
						lblＦＡＸ.Text = mudt項目Data(i).mstrName
						lblＦＡＸ.Top = mudt項目Data(i).mintLine
						txtＦＡＸ.Top = mudt項目Data(i).mintLine
						lblＦＡＸ.Left = mudt項目Data(i).mintPos1
						txtＦＡＸ.Left = mudt項目Data(i).mintPos2
						txtＦＡＸ.TabIndex = mudt項目Data(i).mintIndex
						txtＦＡＸ.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
					
				Case 8 '元号名
					lbl元号名.Visible = False
					txt元号名.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl元号名.Visible = True
						txt元号名.Visible = True
						lbl元号名.Text = mudt項目Data(i).mstrName
						lbl元号名.Top = mudt項目Data(i).mintLine
						txt元号名.Top = mudt項目Data(i).mintLine
						lbl元号名.Left = mudt項目Data(i).mintPos1
						txt元号名.Left = mudt項目Data(i).mintPos2
						txt元号名.TabIndex = mudt項目Data(i).mintIndex
						txt元号名.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
					
				Case 9 '暦差
					lbl暦差.Visible = False
					txt暦差.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl暦差.Visible = True
						txt暦差.Visible = True
						lbl暦差.Text = mudt項目Data(i).mstrName
						lbl暦差.Top = mudt項目Data(i).mintLine
						txt暦差.Top = mudt項目Data(i).mintLine
						lbl暦差.Left = mudt項目Data(i).mintPos1
						txt暦差.Left = mudt項目Data(i).mintPos2
						txt暦差.TabIndex = mudt項目Data(i).mintIndex
						txt暦差.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 10 '締日
					lbl締日.Visible = False
					txt締日.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl締日.Visible = True
						txt締日.Visible = True
						lbl締日.Text = mudt項目Data(i).mstrName
						lbl締日.Top = mudt項目Data(i).mintLine
						txt締日.Top = mudt項目Data(i).mintLine
						lbl締日.Left = mudt項目Data(i).mintPos1
						txt締日.Left = mudt項目Data(i).mintPos2
						txt締日.TabIndex = mudt項目Data(i).mintIndex
						txt締日.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 11 '期首
					lbl期首.Visible = False
					txt期首.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl期首.Visible = True
						txt期首.Visible = True
						lbl期首.Text = mudt項目Data(i).mstrName
						lbl期首.Top = mudt項目Data(i).mintLine
						txt期首.Top = mudt項目Data(i).mintLine
						lbl期首.Left = mudt項目Data(i).mintPos1
						txt期首.Left = mudt項目Data(i).mintPos2
						txt期首.TabIndex = mudt項目Data(i).mintIndex
						txt期首.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				' Because Top and TabIndex come from separate fields (mintLine and mintIndex), the
				' on-screen row order and the tab order of these items need not match.
				Case 12 '発注連番
					
					lbl発注連番.Visible = False
					txt発注連番.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl発注連番.Visible = True
						txt発注連番.Visible = True
						lbl発注連番.Text = mudt項目Data(i).mstrName
						lbl発注連番.Top = mudt項目Data(i).mintLine
						txt発注連番.Top = mudt項目Data(i).mintLine
						lbl発注連番.Left = mudt項目Data(i).mintPos1
						txt発注連番.Left = mudt項目Data(i).mintPos2
						txt発注連番.TabIndex = mudt項目Data(i).mintIndex
						txt発注連番.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 13 '仕入連番
					lbl仕入連番.Visible = False
					txt仕入連番.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl仕入連番.Visible = True
						txt仕入連番.Visible = True
						lbl仕入連番.Text = mudt項目Data(i).mstrName
						lbl仕入連番.Top = mudt項目Data(i).mintLine
						txt仕入連番.Top = mudt項目Data(i).mintLine
						lbl仕入連番.Left = mudt項目Data(i).mintPos1
						txt仕入連番.Left = mudt項目Data(i).mintPos2
						txt仕入連番.TabIndex = mudt項目Data(i).mintIndex
						txt仕入連番.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 14 'タグ連番
					lblタグ連番.Visible = False
					txtタグ連番.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lblタグ連番.Visible = True
						txtタグ連番.Visible = True
						lblタグ連番.Text = mudt項目Data(i).mstrName
						lblタグ連番.Top = mudt項目Data(i).mintLine
						txtタグ連番.Top = mudt項目Data(i).mintLine
						lblタグ連番.Left = mudt項目Data(i).mintPos1
						txtタグ連番.Left = mudt項目Data(i).mintPos2
						txtタグ連番.TabIndex = mudt項目Data(i).mintIndex
						txtタグ連番.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 15 '移動連番
					lbl移動連番.Visible = False
					txt移動連番.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl移動連番.Visible = True
						txt移動連番.Visible = True
						lbl移動連番.Text = mudt項目Data(i).mstrName
						lbl移動連番.Top = mudt項目Data(i).mintLine
						txt移動連番.Top = mudt項目Data(i).mintLine
						lbl移動連番.Left = mudt項目Data(i).mintPos1
						txt移動連番.Left = mudt項目Data(i).mintPos2
						txt移動連番.TabIndex = mudt項目Data(i).mintIndex
						txt移動連番.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 16 '売上連番
					lbl売上連番.Visible = False
					txt売上連番.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl売上連番.Visible = True
						txt売上連番.Visible = True
						lbl売上連番.Text = mudt項目Data(i).mstrName
						lbl売上連番.Top = mudt項目Data(i).mintLine
						txt売上連番.Top = mudt項目Data(i).mintLine
						lbl売上連番.Left = mudt項目Data(i).mintPos1
						txt売上連番.Left = mudt項目Data(i).mintPos2
						txt売上連番.TabIndex = mudt項目Data(i).mintIndex
						txt売上連番.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 17 '請求連番
					lbl請求連番.Visible = False
					txt請求連番.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl請求連番.Visible = True
						txt請求連番.Visible = True
						lbl請求連番.Text = mudt項目Data(i).mstrName
						lbl請求連番.Top = mudt項目Data(i).mintLine
						txt請求連番.Top = mudt項目Data(i).mintLine
						lbl請求連番.Left = mudt項目Data(i).mintPos1
						txt請求連番.Left = mudt項目Data(i).mintPos2
						txt請求連番.TabIndex = mudt項目Data(i).mintIndex
						txt請求連番.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 18 '棚卸連番
					lbl棚卸連番.Visible = False
					txt棚卸連番.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl棚卸連番.Visible = True
						txt棚卸連番.Visible = True
						lbl棚卸連番.Text = mudt項目Data(i).mstrName
						lbl棚卸連番.Top = mudt項目Data(i).mintLine
						txt棚卸連番.Top = mudt項目Data(i).mintLine
						lbl棚卸連番.Left = mudt項目Data(i).mintPos1
						txt棚卸連番.Left = mudt項目Data(i).mintPos2
						txt棚卸連番.TabIndex = mudt項目Data(i).mintIndex
						txt棚卸連番.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				' This branch drives the controls named ロス破棄, whatever its case comment says.
				Case 19 'ロス処理
					lblロス破棄.Visible = False
					txtロス破棄.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lblロス破棄.Visible = True
						txtロス破棄.Visible = True
						lblロス破棄.Text = mudt項目Data(i).mstrName
						lblロス破棄.Top = mudt項目Data(i).mintLine
						txtロス破棄.Top = mudt項目Data(i).mintLine
						lblロス破棄.Left = mudt項目Data(i).mintPos1
						txtロス破棄.Left = mudt項目Data(i).mintPos2
						txtロス破棄.TabIndex = mudt項目Data(i).mintIndex
						txtロス破棄.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				' Items 20 through 27 also set Enabled to False on the box while hiding it. No
				' branch in this method sets Enabled back to True, so right after this call a
				' shown price box is visible but disabled.
				Case 20 '子担売価
					lbl価格設定1.Visible = False
					txt価格設定1.Visible = False
					txt価格設定1.Enabled = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl価格設定1.Visible = True
						txt価格設定1.Visible = True
						lbl価格設定1.Text = mudt項目Data(i).mstrName
						lbl価格設定1.Top = mudt項目Data(i).mintLine
						txt価格設定1.Top = mudt項目Data(i).mintLine
						lbl価格設定1.Left = mudt項目Data(i).mintPos1
						txt価格設定1.Left = mudt項目Data(i).mintPos2
						txt価格設定1.TabIndex = mudt項目Data(i).mintIndex
						txt価格設定1.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 21 '包丁別売価
					lbl価格設定2.Visible = False
					txt価格設定2.Visible = False
					txt価格設定2.Enabled = False
					
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl価格設定2.Visible = True
						txt価格設定2.Visible = True
						lbl価格設定2.Text = mudt項目Data(i).mstrName
						lbl価格設定2.Top = mudt項目Data(i).mintLine
						txt価格設定2.Top = mudt項目Data(i).mintLine
						lbl価格設定2.Left = mudt項目Data(i).mintPos1
						txt価格設定2.Left = mudt項目Data(i).mintPos2
						txt価格設定2.TabIndex = mudt項目Data(i).mintIndex
						txt価格設定2.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 22 '原価
					lbl価格設定3.Visible = False
					txt価格設定3.Visible = False
					txt価格設定3.Enabled = False
					
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl価格設定3.Visible = True
						txt価格設定3.Visible = True
						lbl価格設定3.Text = mudt項目Data(i).mstrName
						lbl価格設定3.Top = mudt項目Data(i).mintLine
						txt価格設定3.Top = mudt項目Data(i).mintLine
						lbl価格設定3.Left = mudt項目Data(i).mintPos1
						txt価格設定3.Left = mudt項目Data(i).mintPos2
						txt価格設定3.TabIndex = mudt項目Data(i).mintIndex
						txt価格設定3.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				' Items 23 to 27 have no case comment. They use the same rule as items 20 to 22,
				' applied to the numbered 価格設定 controls.
				Case 23
					lbl価格設定4.Visible = False
					txt価格設定4.Visible = False
					txt価格設定4.Enabled = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl価格設定4.Visible = True
						txt価格設定4.Visible = True
						lbl価格設定4.Text = mudt項目Data(i).mstrName
						lbl価格設定4.Top = mudt項目Data(i).mintLine
						txt価格設定4.Top = mudt項目Data(i).mintLine
						lbl価格設定4.Left = mudt項目Data(i).mintPos1
						txt価格設定4.Left = mudt項目Data(i).mintPos2
						txt価格設定4.TabIndex = mudt項目Data(i).mintIndex
						txt価格設定4.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 24
					
					lbl価格設定5.Visible = False
					txt価格設定5.Visible = False
					txt価格設定5.Enabled = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl価格設定5.Visible = True
						txt価格設定5.Visible = True
						lbl価格設定5.Text = mudt項目Data(i).mstrName
						lbl価格設定5.Top = mudt項目Data(i).mintLine
						txt価格設定5.Top = mudt項目Data(i).mintLine
						lbl価格設定5.Left = mudt項目Data(i).mintPos1
						txt価格設定5.Left = mudt項目Data(i).mintPos2
						txt価格設定5.TabIndex = mudt項目Data(i).mintIndex
						txt価格設定5.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 25
					lbl価格設定6.Visible = False
					txt価格設定6.Visible = False
					txt価格設定6.Enabled = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl価格設定6.Visible = True
						txt価格設定6.Visible = True
						lbl価格設定6.Text = mudt項目Data(i).mstrName
						lbl価格設定6.Top = mudt項目Data(i).mintLine
						txt価格設定6.Top = mudt項目Data(i).mintLine
						lbl価格設定6.Left = mudt項目Data(i).mintPos1
						txt価格設定6.Left = mudt項目Data(i).mintPos2
						txt価格設定6.TabIndex = mudt項目Data(i).mintIndex
						txt価格設定6.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
					
				Case 26
					lbl価格設定7.Visible = False
					txt価格設定7.Visible = False
					txt価格設定7.Enabled = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl価格設定7.Visible = True
						txt価格設定7.Visible = True
						lbl価格設定7.Text = mudt項目Data(i).mstrName
						lbl価格設定7.Top = mudt項目Data(i).mintLine
						txt価格設定7.Top = mudt項目Data(i).mintLine
						lbl価格設定7.Left = mudt項目Data(i).mintPos1
						txt価格設定7.Left = mudt項目Data(i).mintPos2
						txt価格設定7.TabIndex = mudt項目Data(i).mintIndex
						txt価格設定7.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
					
				Case 27
					lbl価格設定8.Visible = False
					txt価格設定8.Visible = False
					txt価格設定8.Enabled = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl価格設定8.Visible = True
						txt価格設定8.Visible = True
						lbl価格設定8.Text = mudt項目Data(i).mstrName
						lbl価格設定8.Top = mudt項目Data(i).mintLine
						txt価格設定8.Top = mudt項目Data(i).mintLine
						lbl価格設定8.Left = mudt項目Data(i).mintPos1
						txt価格設定8.Left = mudt項目Data(i).mintPos2
						txt価格設定8.TabIndex = mudt項目Data(i).mintIndex
						txt価格設定8.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
					
				' Items 28 through 31 follow the common pattern with no extra settings.
				Case 28 '自動更新開始時間
					lbl自動更新開始時間.Visible = False
					txt自動更新開始時間.Visible = False
					
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl自動更新開始時間.Visible = True
						txt自動更新開始時間.Visible = True
						
						lbl自動更新開始時間.Text = mudt項目Data(i).mstrName
						lbl自動更新開始時間.Top = mudt項目Data(i).mintLine
						txt自動更新開始時間.Top = mudt項目Data(i).mintLine
						lbl自動更新開始時間.Left = mudt項目Data(i).mintPos1
						txt自動更新開始時間.Left = mudt項目Data(i).mintPos2
						txt自動更新開始時間.TabIndex = mudt項目Data(i).mintIndex
						txt自動更新開始時間.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
						
					End If
				Case 29 'ジャーナル場所
					lblジャーナル場所.Visible = False
					txtジャーナル場所.Visible = False
					
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lblジャーナル場所.Visible = True
						txtジャーナル場所.Visible = True
						
						lblジャーナル場所.Text = mudt項目Data(i).mstrName
						lblジャーナル場所.Top = mudt項目Data(i).mintLine
						txtジャーナル場所.Top = mudt項目Data(i).mintLine
						lblジャーナル場所.Left = mudt項目Data(i).mintPos1
						txtジャーナル場所.Left = mudt項目Data(i).mintPos2
						txtジャーナル場所.TabIndex = mudt項目Data(i).mintIndex
						txtジャーナル場所.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
						
					End If
				Case 30 '入力禁止日（仕入）
					lbl入力禁止日_仕入.Visible = False
					txt入力禁止日_仕入.Visible = False
					
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl入力禁止日_仕入.Visible = True
						txt入力禁止日_仕入.Visible = True
						
						lbl入力禁止日_仕入.Text = mudt項目Data(i).mstrName
						lbl入力禁止日_仕入.Top = mudt項目Data(i).mintLine
						txt入力禁止日_仕入.Top = mudt項目Data(i).mintLine
						lbl入力禁止日_仕入.Left = mudt項目Data(i).mintPos1
						txt入力禁止日_仕入.Left = mudt項目Data(i).mintPos2
						txt入力禁止日_仕入.TabIndex = mudt項目Data(i).mintIndex
						txt入力禁止日_仕入.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
						
					End If
					
				Case 31 '入力禁止日（売上）
					lbl入力禁止日_売上.Visible = False
					txt入力禁止日_売上.Visible = False
					
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl入力禁止日_売上.Visible = True
						txt入力禁止日_売上.Visible = True
						
						lbl入力禁止日_売上.Text = mudt項目Data(i).mstrName
						lbl入力禁止日_売上.Top = mudt項目Data(i).mintLine
						txt入力禁止日_売上.Top = mudt項目Data(i).mintLine
						lbl入力禁止日_売上.Left = mudt項目Data(i).mintPos1
						txt入力禁止日_売上.Left = mudt項目Data(i).mintPos2
						txt入力禁止日_売上.TabIndex = mudt項目Data(i).mintIndex
						txt入力禁止日_売上.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
						
					End If
				' Item 32 drives three controls. Its comment label is hidden, shown and placed
				' together with the label and box, at column mintPos3 on the same row.
				Case 32 '総額表示端数処理
					lbl総額表示端数処理.Visible = False
					txt総額表示端数処理.Visible = False
					lbl総額表示端数処理コメント.Visible = False
					
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl総額表示端数処理.Visible = True
						txt総額表示端数処理.Visible = True
						lbl総額表示端数処理コメント.Visible = True
						
						lbl総額表示端数処理.Text = mudt項目Data(i).mstrName
						lbl総額表示端数処理.Top = mudt項目Data(i).mintLine
						txt総額表示端数処理.Top = mudt項目Data(i).mintLine
						lbl総額表示端数処理コメント.Top = mudt項目Data(i).mintLine
						lbl総額表示端数処理.Left = mudt項目Data(i).mintPos1
						txt総額表示端数処理.Left = mudt項目Data(i).mintPos2
						lbl総額表示端数処理コメント.Left = mudt項目Data(i).mintPos3
						txt総額表示端数処理.TabIndex = mudt項目Data(i).mintIndex
						txt総額表示端数処理.TabStop = mudt項目Data(i).mintTabStop
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
						
					End If
				' Items 33 through 39 also copy mintTag into the box's Tag, but only on the show
				' path, so a hidden box keeps any Tag it already had.
				Case 33 '発注伝票行数
					lbl発注伝票行数.Visible = False
					txt発注伝票行数.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl発注伝票行数.Visible = True
						lbl発注伝票行数.Text = mudt項目Data(i).mstrName
						lbl発注伝票行数.Top = mudt項目Data(i).mintLine
						lbl発注伝票行数.Left = mudt項目Data(i).mintPos1
						txt発注伝票行数.Visible = True
						txt発注伝票行数.Top = mudt項目Data(i).mintLine
						txt発注伝票行数.Left = mudt項目Data(i).mintPos2
						txt発注伝票行数.TabIndex = mudt項目Data(i).mintIndex
						txt発注伝票行数.TabStop = mudt項目Data(i).mintTabStop
						
						' The value written equals the Case number, so the For counter is
						' unchanged and the loop moves on to 34 next. A different constant here
						' would change both which row the Tag is read from and which item the loop
						' visits next.
						i = 33
						' Tag is typed Object, so mintTag is stored as a boxed value of whatever
						' type that field has.
						txt発注伝票行数.Tag = mudt項目Data(i).mintTag
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 34 '特売売価限度
					lbl特売売価限度.Visible = False
					txt特売売価限度.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl特売売価限度.Visible = True
						lbl特売売価限度.Text = mudt項目Data(i).mstrName
						lbl特売売価限度.Top = mudt項目Data(i).mintLine
						lbl特売売価限度.Left = mudt項目Data(i).mintPos1
						txt特売売価限度.Visible = True
						txt特売売価限度.Top = mudt項目Data(i).mintLine
						txt特売売価限度.Left = mudt項目Data(i).mintPos2
						txt特売売価限度.TabIndex = mudt項目Data(i).mintIndex
						txt特売売価限度.TabStop = mudt項目Data(i).mintTabStop
						
						i = 34
						txt特売売価限度.Tag = mudt項目Data(i).mintTag
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 35 '仕入伝票行数
					lbl仕入伝票行数.Visible = False
					txt仕入伝票行数.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl仕入伝票行数.Visible = True
						lbl仕入伝票行数.Text = mudt項目Data(i).mstrName
						lbl仕入伝票行数.Top = mudt項目Data(i).mintLine
						lbl仕入伝票行数.Left = mudt項目Data(i).mintPos1
						txt仕入伝票行数.Visible = True
						txt仕入伝票行数.Top = mudt項目Data(i).mintLine
						txt仕入伝票行数.Left = mudt項目Data(i).mintPos2
						txt仕入伝票行数.TabIndex = mudt項目Data(i).mintIndex
						txt仕入伝票行数.TabStop = mudt項目Data(i).mintTabStop
						
						' As in item 33, this leaves i at its current value of 35, so the loop's
						' progress is unaffected.
						i = 35
						txt仕入伝票行数.Tag = mudt項目Data(i).mintTag
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 36 '移動伝票行数
					lbl移動伝票行数.Visible = False
					txt移動伝票行数.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl移動伝票行数.Visible = True
						lbl移動伝票行数.Text = mudt項目Data(i).mstrName
						lbl移動伝票行数.Top = mudt項目Data(i).mintLine
						lbl移動伝票行数.Left = mudt項目Data(i).mintPos1
						txt移動伝票行数.Visible = True
						txt移動伝票行数.Top = mudt項目Data(i).mintLine
						txt移動伝票行数.Left = mudt項目Data(i).mintPos2
						txt移動伝票行数.TabIndex = mudt項目Data(i).mintIndex
						txt移動伝票行数.TabStop = mudt項目Data(i).mintTabStop
						
						i = 36
						txt移動伝票行数.Tag = mudt項目Data(i).mintTag
						
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 37 '売上伝票行数
					lbl売上伝票行数.Visible = False
					txt売上伝票行数.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl売上伝票行数.Visible = True
						lbl売上伝票行数.Text = mudt項目Data(i).mstrName
						lbl売上伝票行数.Top = mudt項目Data(i).mintLine
						lbl売上伝票行数.Left = mudt項目Data(i).mintPos1
						txt売上伝票行数.Visible = True
						txt売上伝票行数.Top = mudt項目Data(i).mintLine
						txt売上伝票行数.Left = mudt項目Data(i).mintPos2
						txt売上伝票行数.TabIndex = mudt項目Data(i).mintIndex
						txt売上伝票行数.TabStop = mudt項目Data(i).mintTabStop
						
						i = 37
						txt売上伝票行数.Tag = mudt項目Data(i).mintTag
						
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				Case 38 '棚卸伝票行数
					lbl棚卸伝票行数.Visible = False
					txt棚卸伝票行数.Visible = False
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel <= 0 Then
						GoTo NextLoop
					End If
					
					If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
						lbl棚卸伝票行数.Visible = True
						lbl棚卸伝票行数.Text = mudt項目Data(i).mstrName
						lbl棚卸伝票行数.Top = mudt項目Data(i).mintLine
						lbl棚卸伝票行数.Left = mudt項目Data(i).mintPos1
						txt棚卸伝票行数.Visible = True
						txt棚卸伝票行数.Top = mudt項目Data(i).mintLine
						txt棚卸伝票行数.Left = mudt項目Data(i).mintPos2
						txt棚卸伝票行数.TabIndex = mudt項目Data(i).mintIndex
						txt棚卸伝票行数.TabStop = mudt項目Data(i).mintTabStop
						
						i = 38
						txt棚卸伝票行数.Tag = mudt項目Data(i).mintTag
						
						
						gobjSystm.mbln有効(i) = True
						mbln有効(i) = True
					End If
				' Item 39 nests the two tests instead of using GoTo NextLoop. The result is the
				' same as in the other branches: a non-positive level leaves the controls hidden
				' and both flags False.
				Case 39 '複数税率
					lbl複数税率.Visible = False
					txt複数税率.Visible = False
					
					gobjSystm.mbln有効(i) = False
					mbln有効(i) = False
					
					If mudt項目Data(i).mintLevel > 0 Then
						If mudt項目Data(i).mintLevel >= gintIni端末Level Or mudt項目Data(i).mintLevel >= gintIni担当Level Then
							lbl複数税率.Visible = True
							lbl複数税率.Text = mudt項目Data(i).mstrName
							lbl複数税率.Top = mudt項目Data(i).mintLine
							lbl複数税率.Left = mudt項目Data(i).mintPos1
							' The comment label is moved to mintPos3 on the item's row, but, as
							' with item 1, this branch never changes its Visible property,
							' including when the field is hidden.
							lbl複数税率コメント.Top = mudt項目Data(i).mintLine
							lbl複数税率コメント.Left = mudt項目Data(i).mintPos3
							txt複数税率.Visible = True
							txt複数税率.Top = mudt項目Data(i).mintLine
							txt複数税率.Left = mudt項目Data(i).mintPos2
							txt複数税率.TabIndex = mudt項目Data(i).mintIndex
							txt複数税率.TabStop = mudt項目Data(i).mintTabStop
							
							i = 39
							' i already equals 39 here. Since 39 is the highest handled number, no
							' later item is laid out even when mintMax_項目 is larger.
							txt複数税率.Tag = mudt項目Data(i).mintTag
							
							
							' Item 39 ends with both flags True only when a level test passes;
							' otherwise they keep the False written at the top of the branch.
							gobjSystm.mbln有効(i) = True
							mbln有効(i) = True
						End If
					End If
			End Select
' Target of every non-positive-level skip. It sits just before Next, so a skip acts like Continue
' For and the loop advances normally.
NextLoop: 
		Next 
		
		' Called once after the loop, when every handled item's visibility, position, tab settings
		' and both flag arrays are already final.
		Call sub最後のテキスト()
	End Sub
	
End Class
