' Drives the real form MainForm as the program shows it, on a display (Xvfb under CI).
Public Class MainFormTests
	''' <summary>
	''' Show raises Load, which puts focus in n1, and DoEvents lets the pending window messages run
	''' before the tests start using the form.
	''' </summary>
	Private Shared Function ShowForm() As MainForm
		Dim form As New MainForm()
		form.Show()
		Application.DoEvents()
		Return form
	End Function

	' Types each character into whichever control the form has active, as a keyboard does.
	Private Shared Sub TypeKeys(form As MainForm, keys As String)
		For Each key As Char In keys
			' Setting Text raises that box's TextChanged, and for a digit the handler moves focus
			' on, so the next character lands in the next box.
			form.ActiveControl.Text = key
			Application.DoEvents()
		Next
	End Sub

	' Clicks Search and closes any box it opens; returns that box's title, or "" when none opened.
	Private Shared Function ClickSearch(form As MainForm) As String
		Dim boxTitle As String = ""
		' PerformClick runs synchronously, and MsgBox pumps messages while it waits, so the tick
		' can fire and close the box; with no box, no tick runs before the timer is disposed.
		Using timer As New Timer With {.Interval = 200}
			AddHandler timer.Tick, Sub()
				For Each open As Form In Application.OpenForms
					If open IsNot form Then
						boxTitle = open.Text
						open.Close()
						Exit For
					End If
				Next
			End Sub
			timer.Start()
			form.Search.PerformClick()
		End Using
		Return boxTitle
	End Function

	Private Shared Function Boxes(form As MainForm) As TextBox()
		' The order matches n1 to n12, so joining the texts gives back the typed number.
		Return {form.n1, form.n2, form.n3, form.n4, form.n5, form.n6, form.n7, form.n8, form.n9, form.n10, form.n11, form.n12}
	End Function

	Private Shared Function Results(form As MainForm) As TextBox()
		Return {form.FirstLicIssue, form.FirstLicIssueYear, form.ReIssue, form.CheckDigit, form.Text1, form.Text2, form.Text3, form.Text4, form.Text5}
	End Function

	<Fact>
	Public Sub Start_ShowsEmptyBoxesWithFocusInFirstAndSearchDisabled()
		Using form = ShowForm()
			Assert.Same(form.n1, form.ActiveControl)
			Assert.All(Boxes(form), Sub(box) Assert.Equal("", box.Text))
			Assert.All(Boxes(form), Sub(box) Assert.Equal(1, box.MaxLength))
			Assert.All(Results(form), Sub(box) Assert.Equal("", box.Text))
			Assert.False(form.Search.Enabled)
		End Using
	End Sub

	<Fact>
	Public Sub Typing_TwelveDigitsFillsTheBoxesInOrderAndEnablesSearch()
		Using form = ShowForm()
			TypeKeys(form, "123456789030")
			Assert.Equal("123456789030", String.Concat(Boxes(form).Select(Function(box) box.Text)))
			Assert.True(form.Search.Enabled)
		End Using
	End Sub

	<Fact>
	Public Sub Typing_NonDigitIsClearedKeepsFocusAndDisablesSearch()
		Using form = ShowForm()
			' Eleven digits fill n1 to n11; the x in n12 is cleared and Key_Move is skipped, so
			' focus stays there.
			TypeKeys(form, "12345678903x")
			Assert.Equal("", form.n12.Text)
			Assert.Same(form.n12, form.ActiveControl)
			Assert.False(form.Search.Enabled)
		End Using
	End Sub

	<Fact>
	Public Sub Search_DecodesAndVerifiesTheNumber()
		Using form = ShowForm()
			TypeKeys(form, "123456789030")
			' Code 12, year 34 and reissue 0 come from the digits, and check value 3 matches n11,
			' so no warning box opens.
			Assert.Equal("", ClickSearch(form))
			Assert.Equal("北海道(旭川方面)公安委員会", form.FirstLicIssue.Text)
			Assert.Equal("2034", form.FirstLicIssueYear.Text)
			Assert.Equal("0", form.ReIssue.Text)
			Assert.Equal({"195", "17", "187", "8", "3"}, {form.Text1.Text, form.Text2.Text, form.Text3.Text, form.Text4.Text, form.Text5.Text})
			Assert.Equal("True - 問題なし", form.CheckDigit.Text)
		End Using
	End Sub

	<Theory>
	<InlineData("000000000010", "国外免許からの切替免許", "2000")>
	<InlineData("996000000602", "該当なし 不正なコード", "2060")>
	<InlineData("306100000091", "東京都公安委員会", "1961")>
	Public Sub Search_DecodesCommissionAndYearBranches(number As String, commission As String, year As String)
		Using form = ShowForm()
			TypeKeys(form, number)
			ClickSearch(form)
			Assert.Equal(commission, form.FirstLicIssue.Text)
			Assert.Equal(year, form.FirstLicIssueYear.Text)
		End Using
	End Sub

	<Theory>
	<InlineData("996000000602", "10", "True - 問題なし", "")>
	<InlineData("000000000010", "11", "True - 問題なし", "")>
	<InlineData("123456789040", "3", "False - 問題あり", "警告")>
	Public Sub Search_ChecksTheCheckDigit(number As String, checkValue As String, checkDigit As String, boxTitle As String)
		Using form = ShowForm()
			TypeKeys(form, number)
			Assert.Equal(boxTitle, ClickSearch(form))
			Assert.Equal(checkValue, form.Text5.Text)
			Assert.Equal(checkDigit, form.CheckDigit.Text)
		End Using
	End Sub

	<Fact>
	Public Sub Clear_EmptiesEveryFieldAndDisablesSearch()
		Using form = ShowForm()
			TypeKeys(form, "123456789030")
			ClickSearch(form)
			form.Command3.PerformClick()
			Assert.All(Boxes(form).Concat(Results(form)), Sub(box) Assert.Equal("", box.Text))
			Assert.False(form.Search.Enabled)
		End Using
	End Sub

	' Exit runs End, which ends the whole process, so 終了 (&E) is clicked on the built program, started
	' from the test's own folder, where its config and System.Resources.Extensions lie.
	<Fact>
	Public Sub Exit_EndsTheProgram()
		Using program = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "menkyo.exe") & """")
			' %1 is the first window the search found, and the click lands 10 pixels inside it.
			Using xdotool = Process.Start("xdotool", "search --sync --onlyvisible --name \(&E\) sleep 1 mousemove --window %1 10 10 click 1")
				xdotool.WaitForExit(20000)
			End Using
			Dim ended = program.WaitForExit(20000)
			' Killing a program still running keeps it from outliving the failed test.
			If Not ended Then program.Kill()
			Assert.True(ended)
		End Using
	End Sub
End Class
