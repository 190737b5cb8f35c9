''' <summary>
''' Runs the main entry tab. Sex is toggled by a button between two codes. Age, height and weight
''' are typed as digits, then cleaned and clamped when their box loses focus. Each box follows the
''' same cycle: Enter or a click clears a placeholder or selects the value, KeyPress lets only
''' digits and Backspace through, the Enter key moves focus on, and Leave runs Kazu_Dake, parses,
''' clamps with a MsgBox1B warning and writes the value back through Keta_Moji. The accepted numbers
''' live in the *_Real fields, while temp_S and temp_D are scratch fields that several methods
''' overwrite.
''' </summary>
Public Class MainOld
	Private Sub ToolStripAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		MsgBox1B.Label_1_MsgBox1B.Text = "＊　ToolStripAbout_Click "
		MsgBox1B.Label_2_MsgBox1B.Text = "ToolStripAbout_Click"
		MsgBox1B.ShowDialog()

	End Sub

	Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

	End Sub

	Private Sub MainForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
	End Sub
	Private Sub TabControl_MainForm_Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
		temp_S = TabControl_Form1.SelectedTab.Name
		MsgBox1B.Label_1_MsgBox1B.Text = "Ｔａｂ 選択 "
		MsgBox1B.Label_2_MsgBox1B.Text = "クリック　：　" & temp_S
		MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
		MsgBox1B.Button_Close_MsgBox1B.Text = "閉じる"
		MsgBox1B.ShowDialog()
		If temp_S = "TabPage_Tojiru" Then
			Application.Exit()
		End If
	End Sub
	Private Sub TabControl_MainForm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

	End Sub
	''' <summary>
	''' Rounds hikisuu to keta decimals with halves away from zero, then returns it as text padded
	''' to exactly keta decimals; keta 0 gives the rounded whole number, e.g. 17.5 gives "18". For 3
	''' with keta 2: 300 rounds to 300, divides back to 3, and ToString gives "3" with no point, so
	''' ".000000" is appended and the cut at point index 1 + 2 + 1 yields "3.00". Writes temp_D
	''' always and temp_S when keta &gt; 0.
	''' </summary>
	Function Keta_Moji(ByVal hikisuu As Double, ByVal keta As Short) As String
		Dim point As String = "."
		Dim ristr As String
		temp_D = hikisuu * 10 ^ keta
		hikisuu = Math.Round(temp_D, MidpointRounding.AwayFromZero)
		temp_D = hikisuu / 10 ^ keta
		ristr = temp_D.ToString
		' The padding supplies six zeros, so keta must stay at or below six for the cut to stay
		' inside the padded text.
		If 0 < keta Then
			Dim Point_ix As Integer = ristr.IndexOf(point)
			If Point_ix > 0 Then
				temp_S = ristr & "000000"
			Else
				temp_S = ristr & (".000000")
				Point_ix = temp_S.IndexOf(point)
			End If
			ristr = temp_S.Substring(0, Point_ix + keta + 1)
		End If

		Return ristr
	End Function
	''' <summary>
	''' Removes every character outside ASCII 0-9, so signs and points go too: "-5.5" gives "55" and
	''' "1a2" gives "12". When nothing is left, as with the "＊＊＊" placeholder or an empty box, it
	''' returns "*", which callers test to tell an empty field from a number.
	''' </summary>
	Function Kazu_Dake(ByVal hikisuu As String) As String
		Dim re = New System.Text.RegularExpressions.Regex("[^0-9]")
		Dim result As String = ""
		result = re.Replace(hikisuu, "")
		If Not IsNumeric(result) Then
			result = "*"
		End If
		Return result
	End Function
	''' <summary>
	''' Prompts with InputBox, using dokokara as title and prompt. Any reply IsNumeric rejects,
	''' including the empty string a cancelled box returns, shows the MsgBox1B warning and comes
	''' back as "*". IsNumeric accepts signs and decimals, so this check is looser than Kazu_Dake.
	''' </summary>
	Function InQ_Kazu(ByVal dokokara As String) As String
		Dim Result As String = InputBox(dokokara & " を入力して下さい。", dokokara)
		If Not IsNumeric(Result) Then
			MsgBox1B.Label_1_MsgBox1B.Text = "入力 ： " & Result
			MsgBox1B.Label_2_MsgBox1B.Text = "入力は 数字(0-9) で！"
			MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
			MsgBox1B.Button_Close_MsgBox1B.Text = "閉じる"
			MsgBox1B.ShowDialog()
			Result = "*"
		End If
		Return Result
	End Function

	''' <summary>
	''' Accepted inputs: Sex_Real holds 1 or 2, and the others stay 0 until a field is committed
	''' with digits, returning to 0 when a field is left without any.
	''' </summary>
	Dim Sex_Real = 1
	Dim Age_Real = 0
	Dim Setake_Real = 0
	Dim Mekata_Real = 0
	''' <summary>
	''' Shared scratch values; each handler reassigns temp_S before reading it.
	''' </summary>
	Dim temp_S As String
	Dim temp_D As Double
	''' <summary>
	''' iro_Check marks a field left without digits; iro_Dame colours the warning dialog's close
	''' button.
	''' </summary>
	Dim iro_OK = Color.FromArgb(192, 255, 255)
	Dim iro_Go = Color.FromArgb(192, 255, 192)
	Dim iro_Check = Color.FromArgb(255, 255, 224)
	Dim iro_Dame = Color.FromArgb(255, 204, 255)

	''' <summary>
	''' Alternates the code: 1 Mod 2 + 1 gives 2, and 2 Mod 2 + 1 gives 1. The caption follows it,
	''' 男性 for 1 and 女性 for 2.
	''' </summary>
	Private Sub Button_Sex_Click(sender As Object, e As EventArgs)
		Sex_Real = Sex_Real Mod 2
		Sex_Real += 1
		If Sex_Real = 1 Then
			Button_Sex.Text = "男性"
		Else
			Button_Sex.Text = "女性"
		End If
	End Sub

	''' <summary>
	''' Marking other keys handled makes the TextBox drop them, so no sign or decimal point can be
	''' typed and entries are whole numbers.
	''' </summary>
	Private Sub TextBox_Age_KeyPress(sender As Object, e As KeyPressEventArgs)
		If Not (("0"c <= e.KeyChar And e.KeyChar <= "9"c) Or e.KeyChar = ControlChars.Back) Then
			e.Handled = True
		End If
	End Sub

	''' <summary>
	''' Moving focus to the next control in tab order raises Leave, which commits the typed value.
	''' </summary>
	Private Sub TextBox_Age_KeyDown(sender As Object, e As KeyEventArgs)
		If e.KeyCode = Keys.Enter Then
			Me.ProcessTabKey(True)
		End If
	End Sub

	''' <summary>
	''' Commits the age. With no digits, Age_Real becomes 0 and the box shows "**" on the check
	''' colour. Otherwise the value is clamped to 18-95 with a warning quoting the typed digits, so
	''' "7" becomes 18 and "120" becomes 95.
	''' </summary>
	Private Sub TextBox_Age_Leave(sender As Object, e As EventArgs)
		temp_S = Kazu_Dake(TextBox_Age.Text)
		If temp_S = "*" Then
			Age_Real = 0
			TextBox_Age.Text = "**"
			TextBox_Age.BackColor = iro_Check
		Else
			Age_Real = Double.Parse(temp_S)
			If Age_Real < 18 Then
				Age_Real = 18
				MsgBox1B.Label_1_MsgBox1B.Text = "＊　年齢は　18 - 95 歳で　＊　 　 入力 ： " & temp_S
				MsgBox1B.Label_2_MsgBox1B.Text = "18 歳　で　計算します"
				MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
				MsgBox1B.Button_Close_MsgBox1B.Text = "閉じる"
				MsgBox1B.ShowDialog()
			ElseIf Age_Real > 95 Then
				Age_Real = 95
				MsgBox1B.Label_1_MsgBox1B.Text = "＊　年齢は　18 - 95 歳で　＊　 　 入力 ： " & temp_S
				MsgBox1B.Label_2_MsgBox1B.Text = "95 歳　で　計算します"
				MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
				MsgBox1B.Button_Close_MsgBox1B.Text = "閉じる"
				MsgBox1B.ShowDialog()
			End If
			' Rewriting from Age_Real shows the value actually used, so "018" reads "18" and a
			' clamped entry shows its limit.
			TextBox_Age.Text = Keta_Moji(Age_Real, 0)
			TextBox_Age.BackColor = Color.White
		End If
	End Sub

	''' <summary>
	''' Clearing a box without digits removes the placeholder before typing; selecting all lets the
	''' first key replace an existing value.
	''' </summary>
	Private Sub TextBox_Age_Enter(sender As Object, e As EventArgs)
		temp_S = Kazu_Dake(TextBox_Age.Text)
		If temp_S = "*" Then
			TextBox_Age.Text = ""
		Else
			TextBox_Age.SelectAll()
		End If
	End Sub

	''' <summary>
	''' A click on a box that already has focus raises no Enter, so the same clear-or-select step
	''' runs here too.
	''' </summary>
	Private Sub TextBox_Age_MouseClick(sender As Object, e As EventArgs)
		temp_S = Kazu_Dake(TextBox_Age.Text)
		If temp_S = "*" Then
			TextBox_Age.Text = ""
		Else
			TextBox_Age.SelectAll()
		End If
	End Sub


	Private Sub TextBox_Age_Mouse_Enter(sender As Object, e As EventArgs)
	End Sub

	Private Sub TextBox_Age_LostFocus(sender As Object, e As EventArgs)
	End Sub

	Private Sub TextBox_Age_Activated(sender As Object, e As EventArgs)
	End Sub

	Private Sub TextBox_Age_GotFocus(sender As Object, e As EventArgs)
	End Sub

	Private Sub TextBox_Age_TextChanged(sender As Object, e As EventArgs)
	End Sub


	''' <summary>
	''' Same digit-and-Backspace filter as the age box.
	''' </summary>
	Private Sub TextBox_Setake_KeyPress(sender As Object, e As KeyPressEventArgs)
		If Not (("0"c <= e.KeyChar And e.KeyChar <= "9"c) Or e.KeyChar = ControlChars.Back) Then
			e.Handled = True
		End If
	End Sub

	Private Sub TextBox_Setake_KeyDown(sender As Object, e As KeyEventArgs)
		If e.KeyCode = Keys.Enter Then
			Me.ProcessTabKey(True)
		End If
	End Sub

	Private Sub TextBox_Setake_Enter(sender As Object, e As EventArgs)
		temp_S = Kazu_Dake(TextBox_Setake.Text)
		If temp_S = "*" Then
			TextBox_Setake.Text = ""
		Else
			TextBox_Setake.SelectAll()
		End If
	End Sub

	Private Sub TextBox_Setake_MouseClick(sender As Object, e As EventArgs)
		temp_S = Kazu_Dake(TextBox_Setake.Text)
		If temp_S = "*" Then
			TextBox_Setake.Text = ""
		Else
			TextBox_Setake.SelectAll()
		End If
	End Sub

	''' <summary>
	''' Same commit cycle as the age box with a 100-190 cm range, e.g. 95 becomes 100 and 200
	''' becomes 190; a field without digits shows "***".
	''' </summary>
	Private Sub TextBox_Setake_Leave(sender As Object, e As EventArgs)
		temp_S = Kazu_Dake(TextBox_Setake.Text)
		If temp_S = "*" Then
			Setake_Real = 0
			TextBox_Setake.Text = "***"
			TextBox_Setake.BackColor = iro_Check
		Else
			Setake_Real = Double.Parse(temp_S)
			If Setake_Real < 100 Then
				Setake_Real = 100
				MsgBox1B.Label_1_MsgBox1B.Text = "＊　身長は 100 - 190 cm で　＊　 　 入力 ： " & temp_S
				MsgBox1B.Label_2_MsgBox1B.Text = "100 cm　で　計算します"
				MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
				MsgBox1B.Button_Close_MsgBox1B.Text = "閉じる"
				MsgBox1B.ShowDialog()
			ElseIf Setake_Real > 190 Then
				Setake_Real = 190
				MsgBox1B.Label_1_MsgBox1B.Text = "＊　身長は 100 - 190 cm で　＊　 　 入力 ： " & temp_S
				MsgBox1B.Label_2_MsgBox1B.Text = "190 cm　で　計算します"
				MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
				MsgBox1B.Button_Close_MsgBox1B.Text = "閉じる"
				MsgBox1B.ShowDialog()
			End If
			TextBox_Setake.Text = Keta_Moji(Setake_Real, 0)
			TextBox_Setake.BackColor = Color.White
		End If
	End Sub
	Private Sub TextBox_Mekata_KeyPress(sender As Object, e As KeyPressEventArgs)
		If Not (("0"c <= e.KeyChar And e.KeyChar <= "9"c) Or e.KeyChar = ControlChars.Back) Then
			e.Handled = True
		End If
	End Sub

	Private Sub TextBox_Mekata_KeyDown(sender As Object, e As KeyEventArgs)
		If e.KeyCode = Keys.Enter Then
			Me.ProcessTabKey(True)
		End If
	End Sub

	Private Sub TextBox_Mekata_Enter(sender As Object, e As EventArgs)
		temp_S = Kazu_Dake(TextBox_Mekata.Text)
		If temp_S = "*" Then
			TextBox_Mekata.Text = ""
		Else
			TextBox_Mekata.SelectAll()
		End If
	End Sub

	Private Sub TextBox_Mekata_MouseClick(sender As Object, e As EventArgs)
		temp_S = Kazu_Dake(TextBox_Mekata.Text)
		If temp_S = "*" Then
			TextBox_Mekata.Text = ""
		Else
			TextBox_Mekata.SelectAll()
		End If
	End Sub

	''' <summary>
	''' Same commit cycle with a 20-150 kg range, so 15 becomes 20 and 160 becomes 150.
	''' </summary>
	Private Sub TextBox_Mekata_Leave(sender As Object, e As EventArgs)
		temp_S = Kazu_Dake(TextBox_Mekata.Text)
		If temp_S = "*" Then
			Mekata_Real = 0
			TextBox_Mekata.Text = "***"
			TextBox_Mekata.BackColor = iro_Check
		Else
			Mekata_Real = Double.Parse(temp_S)
			If Mekata_Real < 20 Then
				Mekata_Real = 20
				MsgBox1B.Label_1_MsgBox1B.Text = "＊　体重は 20 - 150 kg で　＊　 　 入力 ： " & temp_S
				MsgBox1B.Label_2_MsgBox1B.Text = " 20 kg　で　計算します"
				MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
				MsgBox1B.Button_Close_MsgBox1B.Text = "閉じる"
				MsgBox1B.ShowDialog()
			ElseIf Mekata_Real > 150 Then
				Mekata_Real = 150
				MsgBox1B.Label_1_MsgBox1B.Text = "＊　体重は 20 - 150 kg で　＊　 　 入力 ： " & temp_S
				MsgBox1B.Label_2_MsgBox1B.Text = "150 kg　で　計算します"
				MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
				MsgBox1B.Button_Close_MsgBox1B.Text = "閉じる"
				MsgBox1B.ShowDialog()
			End If
			TextBox_Mekata.Text = Keta_Moji(Mekata_Real, 0)
			TextBox_Mekata.BackColor = Color.White
		End If
	End Sub

	Private Sub Button_Sex_Click_1(sender As Object, e As EventArgs) Handles Button_Sex.Click

	End Sub
End Class
