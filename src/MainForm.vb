' Takes a twelve-digit licence number one digit per text box and decodes it when Search is
' clicked. Each box's TextChanged handler clears non-numeric text, re-checks whether Search may be
' enabled and moves focus on, so Search can only be clicked once all twelve boxes hold text.
' Search_Click maps the first two digits to an issuing-authority label and turns digits three and
' four into a four-digit year. It also copies out the twelfth digit and recomputes a mod-11 check
' digit over the first ten to compare with the eleventh. Option Strict Off lets the Object-typed
' arithmetic in Search_Click bind at run time.
Option Strict Off
Option Explicit On
''' <summary>
''' Form that splits a licence number into twelve one-digit boxes, n1 to n12, and decodes
''' it when Search is clicked.
''' </summary>
Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' Focus starts on n1 so the user can type the number straight through, because each valid
		' digit passes focus on through Key_Move.
		ActiveControl = n1
	End Sub
	
	''' <summary>
	''' Runs on every box change. Search is enabled only when none of the twelve boxes is empty, so
	''' Search_Click can convert each box without checking for blanks.
	''' </summary>
	Sub Input_Num()
		If n1.Text <> "" And n2.Text <> "" And n3.Text <> "" And n4.Text <> "" And n5.Text <> "" And n6.Text <> "" And n7.Text <> "" And n8.Text <> "" And n9.Text <> "" And n10.Text <> "" And n11.Text <> "" And n12.Text <> "" Then
			Search.Enabled = True
		Else
			Search.Enabled = False
		End If
	End Sub
	
	Sub Key_Move()
		' Focus moves from the focused box to the next control in tab order, so typing one digit
		' advances to the next box.
		Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub
	
	''' <summary>
	''' All twelve box handlers follow this pattern: update Search's state first, then either clear
	''' a non-numeric entry or move focus on. Clearing changes Text, so the handler runs again on
	''' the empty box and Input_Num disables Search.
	''' </summary>
	Private Sub n1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles n1.TextChanged
		
		Input_Num()
		If IsNumeric(n1.Text) = False Then
			n1.Text = ""
		Else
			Key_Move()
		End If
	End Sub
	
	Private Sub Search_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Search.Click
		Dim YearDigits As String
		
		' These are declared Object, so the sums and products below are late-bound and hold the
		' Double values that CDbl produces.
		Dim WeightedSum As Object
		Dim Quotient As Object
		
		Dim Multiple As Object
		Dim Remainder As Object
		Dim CheckValue As Short
		' The first two digits, read as one number, pick the issuing-authority label. 00 gives the
		' converted-from-foreign-licence text, and any code not listed falls to the invalid-code
		' text. Leading zeros vanish in the conversion, so "0" and "5" become case 5, which falls
		' to Case Else.
		Select Case CType(n1.Text & n2.Text, Short)
			Case 10
				FirstLicIssue.Text = "北海道公安委員会"
			Case 11
				FirstLicIssue.Text = "北海道(函館方面)公安委員会"
			Case 12
				FirstLicIssue.Text = "北海道(旭川方面)公安委員会"
			Case 13
				FirstLicIssue.Text = "北海道(釧路方面)公安委員会"
			Case 14
				FirstLicIssue.Text = "北海道(北見方面)公安委員会"
			Case 20
				FirstLicIssue.Text = "青森県公安委員会"
			Case 21
				FirstLicIssue.Text = "岩手県公安委員会"
			Case 22
				FirstLicIssue.Text = "宮城県公安委員会"
			Case 23
				FirstLicIssue.Text = "秋田県公安委員会"
			Case 24
				FirstLicIssue.Text = "山形県公安委員会"
			Case 25
				FirstLicIssue.Text = "福島県公安委員会"
			Case 30
				FirstLicIssue.Text = "東京都公安委員会"
			Case 40
				FirstLicIssue.Text = "茨城県公安委員会"
			Case 41
				FirstLicIssue.Text = "栃木県公安委員会"
			Case 42
				FirstLicIssue.Text = "群馬県公安委員会"
			Case 43
				FirstLicIssue.Text = "埼玉県公安委員会"
			Case 44
				FirstLicIssue.Text = "千葉県公安委員会"
			Case 45
				FirstLicIssue.Text = "神奈川県公安委員会"
			Case 46
				FirstLicIssue.Text = "新潟県公安委員会"
			Case 47
				FirstLicIssue.Text = "山梨県公安委員会"
			Case 48
				FirstLicIssue.Text = "長野県公安委員会"
			Case 49
				FirstLicIssue.Text = "静岡県公安委員会"
			Case 50
				FirstLicIssue.Text = "富山県公安委員会"
			Case 51
				FirstLicIssue.Text = "石川県公安委員会"
			Case 52
				FirstLicIssue.Text = "福井県公安委員会"
			Case 53
				FirstLicIssue.Text = "岐阜県公安委員会"
			Case 54
				FirstLicIssue.Text = "愛知県公安委員会"
			Case 55
				FirstLicIssue.Text = "三重県公安委員会"
			Case 60
				FirstLicIssue.Text = "滋賀県公安委員会"
			Case 61
				FirstLicIssue.Text = "京都府公安委員会"
			Case 62
				FirstLicIssue.Text = "大阪府公安委員会"
			Case 63
				FirstLicIssue.Text = "兵庫県公安委員会"
			Case 64
				FirstLicIssue.Text = "奈良県公安委員会"
			Case 65
				FirstLicIssue.Text = "和歌山県公安委員会"
			Case 70
				FirstLicIssue.Text = "鳥取県公安委員会"
			Case 71
				FirstLicIssue.Text = "島根県公安委員会"
			Case 72
				FirstLicIssue.Text = "岡山県公安委員会"
			Case 73
				FirstLicIssue.Text = "広島県公安委員会"
			Case 74
				FirstLicIssue.Text = "山口県公安委員会"
			Case 80
				FirstLicIssue.Text = "徳島県公安委員会"
			Case 81
				FirstLicIssue.Text = "香川県公安委員会"
			Case 82
				FirstLicIssue.Text = "愛媛県公安委員会"
			Case 83
				FirstLicIssue.Text = "高知県公安委員会"
			Case 90
				FirstLicIssue.Text = "福岡県公安委員会"
			Case 91
				FirstLicIssue.Text = "佐賀県公安委員会"
			Case 92
				FirstLicIssue.Text = "長崎県公安委員会"
			Case 93
				FirstLicIssue.Text = "熊本県公安委員会"
			Case 94
				FirstLicIssue.Text = "大分県公安委員会"
			Case 95
				FirstLicIssue.Text = "宮崎県公安委員会"
			Case 96
				FirstLicIssue.Text = "鹿児島県公安委員会"
			Case 97
				FirstLicIssue.Text = "沖縄県公安委員会"
			Case 0
				FirstLicIssue.Text = "国外免許からの切替免許"
			Case Else
				FirstLicIssue.Text = "該当なし 不正なコード"
		End Select
		YearDigits = n3.Text & n4.Text
		' Two-digit years above 60 read as 19xx and the rest as 20xx: 61 gives 1961, while 60
		' gives 2060 and 05 gives 2005.
		If CDbl(YearDigits) > 60 Then
			FirstLicIssueYear.Text = "19" & YearDigits
		Else
			FirstLicIssueYear.Text = "20" & YearDigits
		End If
		' The twelfth digit is shown unchanged and takes no part in the check below.
		ReIssue.Text = n12.Text
		WeightedSum = CDbl(n1.Text) * 5
		WeightedSum = CDbl(n2.Text) * 4 + WeightedSum
		WeightedSum = CDbl(n3.Text) * 3 + WeightedSum
		WeightedSum = CDbl(n4.Text) * 2 + WeightedSum
		WeightedSum = CDbl(n5.Text) * 7 + WeightedSum
		WeightedSum = CDbl(n6.Text) * 6 + WeightedSum
		WeightedSum = CDbl(n7.Text) * 5 + WeightedSum
		WeightedSum = CDbl(n8.Text) * 4 + WeightedSum
		WeightedSum = CDbl(n9.Text) * 3 + WeightedSum
		WeightedSum = CDbl(n10.Text) * 2 + WeightedSum
		' Check digit: weights 5,4,3,2,7,6,5,4,3,2 over n1 to n10, then
		' CheckValue = 11 - (WeightedSum mod 11). Example 1234567890: WeightedSum = 195,
		' Quotient = 17, Multiple = 187, Remainder = 8, CheckValue = 3.
		Quotient = WeightedSum \ 11
		Multiple = Quotient * 11
		Remainder = WeightedSum - Multiple
		CheckValue = 11 - Remainder
		
		' The intermediate values and the computed check value are written to Text1 to Text5
		' whatever the result of the comparison, so the arithmetic can be followed on screen.
		Text1.Text = CStr(WeightedSum)
		Text2.Text = CStr(Quotient)
		Text3.Text = CStr(Multiple)
		Text4.Text = CStr(Remainder)
		
		Text5.Text = CStr(CheckValue)
		' A direct match covers check values 1 to 9. Values 10 and 11 can never equal a single
		' digit, so they fall through to the Select.
		If CheckValue = CDbl(n11.Text) Then
			CheckDigit.Text = "True - 問題なし"
		Else
			' CheckValue runs from 1 to 11 and n11 holds one digit, so 10 is matched by 0 and 11 by 1.
			Select Case CheckValue
				Case 10
					If CDbl(n11.Text) = 0 Then
						CheckDigit.Text = "True - 問題なし"
						' Exit Sub leaves before the shared failure path, so a folded match shows
						' True with no warning.
						Exit Sub
					End If
				Case 11
					If CDbl(n11.Text) = 1 Then
						CheckDigit.Text = "True - 問題なし"
						Exit Sub
					End If
			End Select
			' This is reached on any mismatch, including 10 or 11 without the folded digit. The
			' decoded fields set above stay on screen beside the False result and the critical
			' warning box.
			CheckDigit.Text = "False - 問題あり"
			MsgBox("チェックデジット(番号の一意性)確認の結果、値が合致しませんでした。" & vbCr & "表示される情報の正確性を保証できません。番号が正しいか確認して下さい。", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "警告")
		End If
	End Sub
	
	''' <summary>
	''' End stops the whole application at once, not just this form.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		End
	End Sub

	''' <summary>
	''' Each cleared box raises its TextChanged handler, which runs Input_Num and disables Search
	''' again. The result fields and intermediate fields are blanked as well.
	''' </summary>
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		n1.Text = ""
		n2.Text = ""
		n3.Text = ""
		n4.Text = ""
		n5.Text = ""
		n6.Text = ""
		n7.Text = ""
		n8.Text = ""
		n9.Text = ""
		n10.Text = ""
		n11.Text = ""
		n12.Text = ""
		
		Text1.Text = ""
		Text2.Text = ""
		Text3.Text = ""
		Text4.Text = ""
		Text5.Text = ""
		
		FirstLicIssue.Text = ""
		FirstLicIssueYear.Text = ""
		ReIssue.Text = ""
		CheckDigit.Text = ""
	End Sub
	
	''' <summary>
	''' n3 and n4 supply the year digits read by Search_Click. They get the same clear-or-advance
	''' handling as the other boxes.
	''' </summary>
	Private Sub n3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n3.TextChanged
		Input_Num()
		If IsNumeric(n3.Text) = False Then
			n3.Text = ""
		Else
			Key_Move()
		End If
	End Sub
	
	Private Sub n2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n2.TextChanged
		Input_Num()
		If IsNumeric(n2.Text) = False Then
			n2.Text = ""
		Else
			Key_Move()
		End If
	End Sub
	
	Private Sub n4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n4.TextChanged
		Input_Num()
		If IsNumeric(n4.Text) = False Then
			n4.Text = ""
		Else
			Key_Move()
		End If
	End Sub
	
	Private Sub n5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n5.TextChanged
		Input_Num()
		If IsNumeric(n5.Text) = False Then
			n5.Text = ""
		Else
			Key_Move()
		End If
	End Sub
	
	Private Sub n6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n6.TextChanged
		Input_Num()
		If IsNumeric(n6.Text) = False Then
			n6.Text = ""
		Else
			Key_Move()
		End If
	End Sub
	
	Private Sub n7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n7.TextChanged
		Input_Num()
		If IsNumeric(n7.Text) = False Then
			n7.Text = ""
		Else
			Key_Move()
		End If
	End Sub
	
	Private Sub n8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n8.TextChanged
		Input_Num()
		If IsNumeric(n8.Text) = False Then
			n8.Text = ""
		Else
			Key_Move()
		End If
	End Sub
	
	Private Sub n9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n9.TextChanged
		Input_Num()
		If IsNumeric(n9.Text) = False Then
			n9.Text = ""
		Else
			Key_Move()
		End If
	End Sub
	
	Private Sub n10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n10.TextChanged
		Input_Num()
		If IsNumeric(n10.Text) = False Then
			n10.Text = ""
		Else
			Key_Move()
		End If
	End Sub
	
	Private Sub n11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n11.TextChanged
		Input_Num()
		If IsNumeric(n11.Text) = False Then
			n11.Text = ""
		Else
			Key_Move()
		End If
	End Sub
	
	''' <summary>
	''' From n12, Key_Move sends focus to the next control in tab order, wrapping round if needed,
	''' because SelectNextControl is called with wrap set.
	''' </summary>
	Private Sub n12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n12.TextChanged
		Input_Num()
		If IsNumeric(n12.Text) = False Then
			n12.Text = ""
		Else
			Key_Move()
		End If
	End Sub
End Class
