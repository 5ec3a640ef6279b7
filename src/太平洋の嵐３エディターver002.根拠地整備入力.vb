' Lets the user edit the selected base's factory, resource, stockpile, unit and skill values by
' clicking a text box, which opens a modal picker or number-entry dialog. Every handler first
' clears the message box and refuses to run until a base is chosen in 根拠地ComboBox. Each handler
' snapshots the current value, passes it and an upper limit to a fresh dialog, and disposes the
' dialog once it closes. The handler then reads the shared 入力数字 or 入力文字 field. Only an OK result
' that differs from the snapshot calls 受付拒否(), turns the box red and writes the new value into
' both the box and its 入力値 field. The factory and resource type handlers also use ナシカラあり to enable
' or clear the capacity and production boxes that depend on the type.
Option Strict Off
Option Explicit On
Partial Public Class 太平洋の嵐３エディターver002
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Changes the factory type through the factory picker dialog. Bases whose factory is an
	''' aircraft plant, shipyard or canal are locked and only get an explanatory message. A change
	''' can also switch the capacity boxes on or off through ナシカラあり.
	''' </summary>
	Private Sub 工場種類TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 工場種類TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		' SelectedIndex is -1 when no base is chosen; every handler in this class uses the same
		' guard and falls through to the "please choose a base" message.
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			' All three comparisons must hold, so the picker opens only when the displayed type is
			' none of the three locked kinds. And evaluates every operand here, but that has no
			' side effects because each operand is a plain string comparison.
			If 工場種類TextBox.Text <> "航空機工場" And 工場種類TextBox.Text <> "造船所" And 工場種類TextBox.Text <> "運河" Then
				
				' Snapshot taken before the dialog opens, so the change test below compares
				' against the value as it was before this click.
				Dim 入力以前の工場種類 As String
				
				入力以前の工場種類 = 工場種類入力値ストリング
				
				' A new dialog is built on each click. Opener gives it a reference back to this
				' form, and 入力以前の文字 lets it start from the current type.
				Dim 工場選択フォームver002Dlg As New 工場選択フォームver002()
				
				工場選択フォームver002Dlg.Opener = Me
				' FormNumber is reset to 0 on this form and then copied to the dialog, so the
				' dialog always sees 0 from these handlers.
				FormNumber = 0
				工場選択フォームver002Dlg.FormNumber = FormNumber
				工場選択フォームver002Dlg.入力以前の文字 = 工場種類入力値ストリング
				
				' ShowDialog blocks until the picker closes. Disposing right after is possible
				' because nothing is read from the dialog object afterward, only this form's 入力文字
				' and 入力数字.
				Dim 結果 As DialogResult
				結果 = 工場選択フォームver002Dlg.ShowDialog(Me)
				工場選択フォームver002Dlg.Dispose()
				If 結果 = Windows.Forms.DialogResult.OK Then
					' Choosing the same type again, or cancelling, leaves the box colour, text and
					' both stored type fields untouched, and 受付拒否() is not called.
					If 入力文字 <> 入力以前の工場種類 Then
						受付拒否()
						工場種類TextBox.BackColor = Color.Red
						工場種類TextBox.Text = 入力文字
						工場種類入力値ストリング = 入力文字
						工場種類入力値 = 入力数字
						
						' ナシカラあり is not set anywhere in this code; its value when the dialog
						' closes picks the follow-up. Any value other than 1 or 2, such as 0,
						' changes nothing else, which leaves the capacity boxes as they were.
						Select Case ナシカラあり
							' Case 1 re-enables both capacity boxes and clears the flag back to 0
							' before 工場能力表示() refills them, so a later type change is not handled
							' as another "now present" switch.
							Case 1  ' あり
								工場最大能力TextBox.Enabled = True
								工場現在能力TextBox.Enabled = True
								ナシカラあり = 0
								' 能力値を復活値に設定
								工場能力表示()
								
							' Case 2 disables and empties both capacity boxes and puts back the
							' form's normal background, dropping any red edit mark. Disabled boxes
							' raise no MouseClick, so their handlers cannot run until case 1
							' re-enables them.
							Case 2  ' なし
								' なしになったら[工場最大能力][工場現在能力]を読み込まない
								工場最大能力TextBox.Enabled = False
								工場最大能力TextBox.Clear()
								工場最大能力TextBox.BackColor = フォームバックカラー
								工場現在能力TextBox.Enabled = False
								工場現在能力TextBox.Clear()
								工場現在能力TextBox.BackColor = フォームバックカラー
								ナシカラあり = 0
								
						End Select
						
					End If
				End If
			Else
				' Builds the refusal from the box's own text, so the message names whichever of
				' the three locked types is shown.
				Dim 工場名 As String
				
				工場名 = 工場種類TextBox.Text
				根拠地メッセージTextBox.Text = 工場名 & "のある根拠地は工場を変更できません"
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Edits the maximum factory capacity with the number dialog, limited to 9999. Unlike the
	''' current-capacity handler it does not test for "なし" itself. It relies on the box being
	''' disabled in that state, which stops MouseClick from arriving.
	''' </summary>
	Private Sub 工場最大能力TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 工場最大能力TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			' Integer snapshot of the stored capacity, compared after the dialog to decide whether
			' anything changed.
			Dim 入力以前の数字工場最大 As Integer
			
			入力以前の数字工場最大 = 工場最大能力入力値
			
			' Every number-entry handler below sets the same four dialog inputs: the caller,
			' FormNumber 0, an upper limit, the previous value, and 泊地無限フラッグ 0. Only the limit and
			' the source field differ between them.
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 9999
			数値入力フォームver002Dlg.入力以前の数値 = 工場最大能力入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			' Any result other than OK, for example closing the dialog, discards the entry.
			If 結果 = Windows.Forms.DialogResult.OK Then
				' Example: stored 120, user enters 120, so nothing happens. If the user enters
				' 150, 受付拒否() runs, the box turns red and shows "150", and 工場最大能力入力値 becomes 150.
				If 入力数字 <> 入力以前の数字工場最大 Then
					受付拒否()
					工場最大能力TextBox.BackColor = Color.Red
					工場最大能力TextBox.Text = CStr(入力数字)
					工場最大能力入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Edits the current factory capacity, limited to 9999, using the same snapshot, dialog and
	''' compare steps as the maximum capacity.
	''' </summary>
	Private Sub 工場現在能力TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 工場現在能力TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			' When the factory type reads "なし" the click is ignored silently. No message is set,
			' and the message box stays empty after the clear above.
			If 工場種類TextBox.Text <> "なし" Then
				
				Dim 入力以前の数字工場現在 As Integer
				
				入力以前の数字工場現在 = 工場現在能力入力値
				
				Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
				
				数値入力フォームver002Dlg.Opener = Me
				FormNumber = 0
				数値入力フォームver002Dlg.FormNumber = FormNumber
				数値入力フォームver002Dlg.ＭＡＸ入力数字 = 9999
				数値入力フォームver002Dlg.入力以前の数値 = 工場現在能力入力値
				数値入力フォームver002Dlg.泊地無限フラッグ = 0
				
				Dim 結果 As DialogResult
				結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
				数値入力フォームver002Dlg.Dispose()
				If 結果 = Windows.Forms.DialogResult.OK Then
					If 入力数字 <> 入力以前の数字工場現在 Then
						受付拒否()
						工場現在能力TextBox.BackColor = Color.Red
						工場現在能力TextBox.Text = CStr(入力数字)
						工場現在能力入力値 = 入力数字
					End If
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
		
		
	End Sub
	
	''' <summary>
	''' Changes the resource type through the resource picker. There is no locked type here, so any
	''' base can change it. A change can enable or clear the production box through ナシカラあり.
	''' </summary>
	Private Sub 資源種類TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 資源種類TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の資源種類 As String
			
			入力以前の資源種類 = 資源種類入力値ストリング
			
			' Same picker pattern as the factory type: a fresh dialog with Opener and the previous
			' string set, shown modally, then disposed before the shared 入力文字 and 入力数字 are read.
			Dim 資源選択フォームver002Dlg As New 資源選択フォームver002()
			
			資源選択フォームver002Dlg.Opener = Me
			FormNumber = 0
			資源選択フォームver002Dlg.FormNumber = FormNumber
			資源選択フォームver002Dlg.入力以前の文字 = 資源種類入力値ストリング
			
			Dim 結果 As DialogResult
			結果 = 資源選択フォームver002Dlg.ShowDialog(Me)
			資源選択フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				' The comparison is on the type string. 資源種類入力値 receives 入力数字 alongside it, so the
				' dialog's numeric result is stored only when the string differs.
				If 入力文字 <> 入力以前の資源種類 Then
					受付拒否()
					資源種類TextBox.BackColor = Color.Red
					資源種類TextBox.Text = 入力文字
					資源種類入力値ストリング = 入力文字
					資源種類入力値 = 入力数字
					
					' Same flag handling as the factory type, but only the production box depends
					' on it. Any value other than 1 or 2 leaves that box unchanged.
					Select Case ナシカラあり
						' In this branch 資源生産表示() runs before the flag is cleared, the reverse of
						' the factory branch. The flag still ends at 0 either way.
						Case 1  ' あり
							資源生産TextBox.Enabled = True
							' 生産値を復活値に設定
							資源生産表示()
							ナシカラあり = 0
							
						' Switching to no resource empties and disables the production box and
						' restores its background, so a red edit mark does not stay on an empty
						' box.
						Case 2  ' なし
							' なしになったら[資源生産]を読み込まない
							資源生産TextBox.Enabled = False
							資源生産TextBox.Clear()
							資源生産TextBox.BackColor = フォームバックカラー
							ナシカラあり = 0
							
					End Select
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Edits resource production with a limit of 999999. If the type is "なし" it shows a message
	''' instead of the dialog, unlike the silent skip for current factory capacity.
	''' </summary>
	Private Sub 資源生産TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 資源生産TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			If 資源種類TextBox.Text <> "なし" Then
				
				Dim 入力以前の数字資源生産 As Integer
				
				入力以前の数字資源生産 = 資源生産入力値
				
				' Production uses the larger limit of 999999, against 9999 for factory capacity.
				Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
				
				数値入力フォームver002Dlg.Opener = Me
				FormNumber = 0
				数値入力フォームver002Dlg.FormNumber = FormNumber
				数値入力フォームver002Dlg.ＭＡＸ入力数字 = 999999
				数値入力フォームver002Dlg.入力以前の数値 = 資源生産入力値
				数値入力フォームver002Dlg.泊地無限フラッグ = 0
				
				Dim 結果 As DialogResult
				結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
				数値入力フォームver002Dlg.Dispose()
				If 結果 = Windows.Forms.DialogResult.OK Then
					' Example: stored 5000, user enters 80000, which is under 999999. The box
					' turns red, shows "80000", and 資源生産入力値 becomes 80000.
					If 入力数字 <> 入力以前の数字資源生産 Then
						受付拒否()
						資源生産TextBox.BackColor = Color.Red
						資源生産TextBox.Text = CStr(入力数字)
						資源生産入力値 = 入力数字
					End If
				End If
			Else
				根拠地メッセージTextBox.Text = "資源はなし"
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
	End Sub
	
	''' <summary>
	''' Stockpile handlers from here to アルミ are the same apart from the field they edit. Each uses
	''' limit 999999 and has no type check, so they need only a selected base.
	''' </summary>
	Private Sub 食料TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 食料TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			' The snapshot is taken before the dialog, so the change test still works even though
			' the dialog is given the same value as 入力以前の数値.
			Dim 入力以前の数字食料 As Integer
			
			入力以前の数字食料 = 食料入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 999999
			数値入力フォームver002Dlg.入力以前の数値 = 食料入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字食料 Then
					受付拒否()
					食料TextBox.BackColor = Color.Red
					食料TextBox.Text = CStr(入力数字)
					食料入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Crude oil stockpile. It follows the food handler step for step, with its own snapshot and
	''' 原油入力値.
	''' </summary>
	Private Sub 原油TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 原油TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字原油 As Integer
			
			入力以前の数字原油 = 原油入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 999999
			数値入力フォームver002Dlg.入力以前の数値 = 原油入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			' Only OK with a changed value marks the box red; re-entering the stored crude oil
			' amount leaves the box as it was.
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字原油 Then
					受付拒否()
					原油TextBox.BackColor = Color.Red
					原油TextBox.Text = CStr(入力数字)
					原油入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Iron ore stockpile: limit 999999, with snapshot and write-back on 鉄鉱石入力値.
	''' </summary>
	Private Sub 鉄鉱石TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 鉄鉱石TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字鉄鉱石 As Integer
			
			入力以前の数字鉄鉱石 = 鉄鉱石入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 999999
			数値入力フォームver002Dlg.入力以前の数値 = 鉄鉱石入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字鉄鉱石 Then
					受付拒否()
					鉄鉱石TextBox.BackColor = Color.Red
					鉄鉱石TextBox.Text = CStr(入力数字)
					鉄鉱石入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Bauxite stockpile: limit 999999, with snapshot and write-back on ボーキサイト入力値.
	''' </summary>
	Private Sub ボーキサイトTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ボーキサイトTextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字ボーキサイト As Integer
			
			入力以前の数字ボーキサイト = ボーキサイト入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 999999
			数値入力フォームver002Dlg.入力以前の数値 = ボーキサイト入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字ボーキサイト Then
					受付拒否()
					ボーキサイトTextBox.BackColor = Color.Red
					ボーキサイトTextBox.Text = CStr(入力数字)
					ボーキサイト入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Coal stockpile: limit 999999, with snapshot and write-back on 石炭入力値.
	''' </summary>
	Private Sub 石炭TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 石炭TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字石炭 As Integer
			
			入力以前の数字石炭 = 石炭入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 999999
			数値入力フォームver002Dlg.入力以前の数値 = 石炭入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字石炭 Then
					受付拒否()
					石炭TextBox.BackColor = Color.Red
					石炭TextBox.Text = CStr(入力数字)
					石炭入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Ammunition stockpile: limit 999999, with snapshot and write-back on 弾薬入力値.
	''' </summary>
	Private Sub 弾薬TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 弾薬TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字弾薬 As Integer
			
			入力以前の数字弾薬 = 弾薬入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 999999
			数値入力フォームver002Dlg.入力以前の数値 = 弾薬入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字弾薬 Then
					受付拒否()
					弾薬TextBox.BackColor = Color.Red
					弾薬TextBox.Text = CStr(入力数字)
					弾薬入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
	End Sub
	
	''' <summary>
	''' Heavy oil stockpile: limit 999999, with snapshot and write-back on 重油入力値.
	''' </summary>
	Private Sub 重油TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 重油TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字重油 As Integer
			
			入力以前の数字重油 = 重油入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 999999
			数値入力フォームver002Dlg.入力以前の数値 = 重油入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字重油 Then
					受付拒否()
					重油TextBox.BackColor = Color.Red
					重油TextBox.Text = CStr(入力数字)
					重油入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Gasoline stockpile: limit 999999, with snapshot and write-back on ガソリン入力値.
	''' </summary>
	Private Sub ガソリンTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ガソリンTextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字ガソリン As Integer
			
			入力以前の数字ガソリン = ガソリン入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 999999
			数値入力フォームver002Dlg.入力以前の数値 = ガソリン入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字ガソリン Then
					受付拒否()
					ガソリンTextBox.BackColor = Color.Red
					ガソリンTextBox.Text = CStr(入力数字)
					ガソリン入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Steel stockpile: limit 999999, with snapshot and write-back on 鉄入力値.
	''' </summary>
	Private Sub 鉄TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 鉄TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字鉄 As Integer
			
			入力以前の数字鉄 = 鉄入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 999999
			数値入力フォームver002Dlg.入力以前の数値 = 鉄入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字鉄 Then
					受付拒否()
					鉄TextBox.BackColor = Color.Red
					鉄TextBox.Text = CStr(入力数字)
					鉄入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Aluminium stockpile is the last of the 999999-limit handlers, with snapshot and write-back
	''' on アルミ入力値.
	''' </summary>
	Private Sub アルミTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles アルミTextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字アルミ As Integer
			
			入力以前の数字アルミ = アルミ入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 999999
			数値入力フォームver002Dlg.入力以前の数値 = アルミ入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字アルミ Then
					受付拒否()
					アルミTextBox.BackColor = Color.Red
					アルミTextBox.Text = CStr(入力数字)
					アルミ入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Unit counts use the smallest limit, 255, passed to the dialog as ＭＡＸ入力数字. Otherwise they
	''' follow the same flow as the stockpiles.
	''' </summary>
	Private Sub 戦闘部隊TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 戦闘部隊TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字戦闘部隊 As Integer
			
			入力以前の数字戦闘部隊 = 戦闘部隊入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 255
			数値入力フォームver002Dlg.入力以前の数値 = 戦闘部隊入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				' Example: stored 10, user enters 12, so the box turns red and 戦闘部隊入力値 becomes 12.
				' Entering 10 again changes nothing.
				If 入力数字 <> 入力以前の数字戦闘部隊 Then
					受付拒否()
					戦闘部隊TextBox.BackColor = Color.Red
					戦闘部隊TextBox.Text = CStr(入力数字)
					戦闘部隊入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Construction unit count: limit 255, with snapshot and write-back on 設営部隊入力値.
	''' </summary>
	Private Sub 設営部隊TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 設営部隊TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字設営部隊 As Integer
			
			入力以前の数字設営部隊 = 設営部隊入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 255
			数値入力フォームver002Dlg.入力以前の数値 = 設営部隊入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字設営部隊 Then
					受付拒否()
					設営部隊TextBox.BackColor = Color.Red
					設営部隊TextBox.Text = CStr(入力数字)
					設営部隊入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
	End Sub
	
	''' <summary>
	''' Maintenance unit count: limit 255, with snapshot and write-back on 整備部隊入力値.
	''' </summary>
	Private Sub 整備部隊TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 整備部隊TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字整備部隊 As Integer
			
			入力以前の数字整備部隊 = 整備部隊入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 255
			数値入力フォームver002Dlg.入力以前の数値 = 整備部隊入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字整備部隊 Then
					受付拒否()
					整備部隊TextBox.BackColor = Color.Red
					整備部隊TextBox.Text = CStr(入力数字)
					整備部隊入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Fighter skill has one handler per numbered slot, from ４ down to １, each limited to 9999.
	''' Every slot has its own box and 入力値 field, and the local snapshot name is reused in each.
	''' </summary>
	Private Sub 戦闘機練度４TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 戦闘機練度４TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字戦闘機練度 As Integer
			
			入力以前の数字戦闘機練度 = 戦闘機練度４入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 9999
			数値入力フォームver002Dlg.入力以前の数値 = 戦闘機練度４入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字戦闘機練度 Then
					受付拒否()
					戦闘機練度４TextBox.BackColor = Color.Red
					戦闘機練度４TextBox.Text = CStr(入力数字)
					戦闘機練度４入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
	End Sub
	
	''' <summary>
	''' Slot ３ of fighter skill, reading and writing only 戦闘機練度３入力値.
	''' </summary>
	Private Sub 戦闘機練度３TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 戦闘機練度３TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字戦闘機練度 As Integer
			
			入力以前の数字戦闘機練度 = 戦闘機練度３入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 9999
			数値入力フォームver002Dlg.入力以前の数値 = 戦闘機練度３入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字戦闘機練度 Then
					受付拒否()
					戦闘機練度３TextBox.BackColor = Color.Red
					戦闘機練度３TextBox.Text = CStr(入力数字)
					戦闘機練度３入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Slot ２ of fighter skill, reading and writing only 戦闘機練度２入力値.
	''' </summary>
	Private Sub 戦闘機練度２TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 戦闘機練度２TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字戦闘機練度 As Integer
			
			入力以前の数字戦闘機練度 = 戦闘機練度２入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 9999
			数値入力フォームver002Dlg.入力以前の数値 = 戦闘機練度２入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字戦闘機練度 Then
					受付拒否()
					戦闘機練度２TextBox.BackColor = Color.Red
					戦闘機練度２TextBox.Text = CStr(入力数字)
					戦闘機練度２入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Slot １ of fighter skill, reading and writing only 戦闘機練度１入力値.
	''' </summary>
	Private Sub 戦闘機練度１TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 戦闘機練度１TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字戦闘機練度 As Integer
			
			入力以前の数字戦闘機練度 = 戦闘機練度１入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 9999
			数値入力フォームver002Dlg.入力以前の数値 = 戦闘機練度１入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字戦闘機練度 Then
					受付拒否()
					戦闘機練度１TextBox.BackColor = Color.Red
					戦闘機練度１TextBox.Text = CStr(入力数字)
					戦闘機練度１入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Bomber skill slots follow the same per-slot pattern with limit 9999, starting here with slot
	''' ４.
	''' </summary>
	Private Sub 爆撃機練度４TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 爆撃機練度４TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字爆撃機練度 As Integer
			
			入力以前の数字爆撃機練度 = 爆撃機練度４入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 9999
			数値入力フォームver002Dlg.入力以前の数値 = 爆撃機練度４入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字爆撃機練度 Then
					受付拒否()
					爆撃機練度４TextBox.BackColor = Color.Red
					爆撃機練度４TextBox.Text = CStr(入力数字)
					爆撃機練度４入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
	End Sub
	
	''' <summary>
	''' Slot ３ of bomber skill, reading and writing only 爆撃機練度３入力値.
	''' </summary>
	Private Sub 爆撃機練度３TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 爆撃機練度３TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字爆撃機練度 As Integer
			
			入力以前の数字爆撃機練度 = 爆撃機練度３入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 9999
			数値入力フォームver002Dlg.入力以前の数値 = 爆撃機練度３入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				If 入力数字 <> 入力以前の数字爆撃機練度 Then
					受付拒否()
					爆撃機練度３TextBox.BackColor = Color.Red
					爆撃機練度３TextBox.Text = CStr(入力数字)
					爆撃機練度３入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
	
	''' <summary>
	''' Slot ２ of bomber skill, reading and writing only 爆撃機練度２入力値.
	''' </summary>
	Private Sub 爆撃機練度２TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 爆撃機練度２TextBox.MouseClick
		
		根拠地メッセージTextBox.Text = ""
		
		If 根拠地ComboBox.SelectedIndex <> -1 Then
			
			Dim 入力以前の数字爆撃機練度 As Integer
			
			入力以前の数字爆撃機練度 = 爆撃機練度２入力値
			
			Dim 数値入力フォームver002Dlg As New 数値入力フォームver002()
			
			数値入力フォームver002Dlg.Opener = Me
			FormNumber = 0
			数値入力フォームver002Dlg.FormNumber = FormNumber
			数値入力フォームver002Dlg.ＭＡＸ入力数字 = 9999
			数値入力フォームver002Dlg.入力以前の数値 = 爆撃機練度２入力値
			数値入力フォームver002Dlg.泊地無限フラッグ = 0
			
			Dim 結果 As DialogResult
			結果 = 数値入力フォームver002Dlg.ShowDialog(Me)
			数値入力フォームver002Dlg.Dispose()
			If 結果 = Windows.Forms.DialogResult.OK Then
				' As in every handler, 受付拒否() runs before the box is recoloured and updated, so it
				' is called once per accepted, changed entry.
				If 入力数字 <> 入力以前の数字爆撃機練度 Then
					受付拒否()
					爆撃機練度２TextBox.BackColor = Color.Red
					爆撃機練度２TextBox.Text = CStr(入力数字)
					爆撃機練度２入力値 = 入力数字
				End If
			End If
		Else
			根拠地メッセージTextBox.Text = "根拠地を選んでください"
		End If
		
	End Sub
End Class
