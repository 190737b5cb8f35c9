' Computes body surface area from a height box and a weight box with twelve fixed power-law
' formulas, and handles the input boxes, the clear buttons and the reference-link prompts for the
' form. Height and weight come in through the boxes' Leave handlers. These reduce the text through
' Kazu_Dake, clamp it to 30–200 cm or 3–150 kg with a modal warning, write the clamped value back
' and then call Keisan_BSA with both stored values. Keisan_BSA fills one label per formula and
' does nothing while either value is zero, so results appear only once both boxes hold numbers.
' Form-level fields hold the current inputs plus scratch values, and whichever handler runs next
' overwrites them.
Partial Public Class Form1_Old
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Computes all twelve estimates from height in cm and weight in kg. Each is a constant times
    ''' powers of height and weight, except one that takes a square root. Each result is written to
    ''' its label through Keta_Moji with 3 as the second argument.
    ''' </summary>
    Private Sub Keisan_BSA(Setake_h As Double, Mekata_h As Double)

        ' The product is zero when either value is still unset (after a clear or a failed entry),
        ' so the labels keep their placeholders or earlier results until both are present; the
        ' Leave handlers clamp first, so a negative value never arrives.
        If (Setake_h * Mekata_h = 0) Then Exit Sub
        '-------------------------------------------------
        temp_D1 = Math.Pow(Mekata_h, 0.425)
        temp_D2 = Math.Pow(Setake_h, 0.725)
        Dim temp_BSA As Double = temp_D1 * temp_D2 * 0.007184
        Label_DuBios2_BSA.Text = Keta_Moji(temp_BSA, 3)
        '-------------------------------------------------
        temp_D1 = Math.Pow(Mekata_h, 0.425)
        temp_D2 = Math.Pow(Setake_h, 0.725)
        ' Same exponents as the block above, but the constant 72.46 / 10000 = 0.007246 replaces
        ' 0.007184, so this result comes out about 0.9% larger.
        temp_BSA = temp_D1 * temp_D2 * 72.46 / 10000
        Label_Takahira12_BSA.Text = Keta_Moji(temp_BSA, 3)
        '-------------------------------------------------
        temp_D1 = Math.Pow(Mekata_h, 0.427)
        temp_D2 = Math.Pow(Setake_h, 0.715)
        temp_BSA = temp_D1 * temp_D2 * 74.49 / 10000
        Label_Takahira22_BSA.Text = Keta_Moji(temp_BSA, 3)
        '-------------------------------------------------
        temp_D1 = Math.Pow(Setake_h, 0.655)
        temp_D2 = Math.Pow(Mekata_h, 0.473)
        temp_BSA = temp_D1 * temp_D2 * 95.68 / 10000
        Label_Fujimoto12_BSA.Text = Keta_Moji(temp_BSA, 3)
        '-------------------------------------------------
        temp_D1 = Math.Pow(Setake_h, 0.362)
        temp_D2 = Math.Pow(Mekata_h, 0.423)
        temp_BSA = temp_D1 * temp_D2 * 381.89 / 10000
        Label_Fujimoto22_BSA.Text = Keta_Moji(temp_BSA, 3)
        '-------------------------------------------------
        temp_D1 = Math.Pow(Setake_h, 0.663)
        temp_D2 = Math.Pow(Mekata_h, 0.444)
        temp_BSA = temp_D1 * temp_D2 * 88.83 / 10000
        Label_Fujimoto32_BSA.Text = Keta_Moji(temp_BSA, 3)
        '-------------------------------------------------
        temp_D1 = (Mekata_h * Setake_h) / 3600
        temp_BSA = Math.Sqrt(temp_D1)
        Label_Mosteller2_BSA.Text = Keta_Moji(temp_BSA, 3)
        '-------------------------------------------------
        temp_D1 = Math.Pow(Setake_h, 0.693)
        temp_D2 = Math.Pow(Mekata_h, 0.383)
        temp_BSA = temp_D1 * temp_D2 * 100.315 / 10000
        Label_Kurazumi12_BSA.Text = Keta_Moji(temp_BSA, 3)
        '-------------------------------------------------
        temp_D1 = Math.Pow(Setake_h, 0.833)
        temp_D2 = Math.Pow(Mekata_h, 0.362)
        temp_BSA = temp_D1 * temp_D2 * 53.189 / 10000
        Label_Kurazumi22_BSA.Text = Keta_Moji(temp_BSA, 3)
        '-------------------------------------------------
        temp_D1 = Math.Pow(Setake_h, 0.627)
        temp_D2 = Math.Pow(Mekata_h, 0.445)
        temp_BSA = temp_D1 * temp_D2 * 110.529 / 10000
        Label_Kurazumi32_BSA.Text = Keta_Moji(temp_BSA, 3)
        '-------------------------------------------------
        temp_D1 = Math.Pow(Setake_h, 1.08)
        temp_D2 = Math.Pow(Mekata_h, 0.46)
        temp_BSA = temp_D1 * temp_D2 * 9.75482 / 10000
        Label_Schlich12_BSA.Text = Keta_Moji(temp_BSA, 3)
        '-------------------------------------------------
        temp_D1 = Math.Pow(Setake_h, 1.24)
        temp_D2 = Math.Pow(Mekata_h, 0.38)
        temp_BSA = temp_D1 * temp_D2 * 5.79479 / 10000
        Label_Schlich22_BSA.Text = Keta_Moji(temp_BSA, 3)

    End Sub

    Private Sub TextBox_Setake_BSA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_Setake_BSA.KeyPress

        ' Accepts only digits and Backspace, and any other key is swallowed, so height can only be
        ' typed as whole centimetres.
        If Not ("0"c <= e.KeyChar And e.KeyChar <= "9"c Or e.KeyChar = ControlChars.Back) Then e.Handled = True

    End Sub

    Private Sub TextBox_Setake_BSA_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox_Setake_BSA.KeyDown

        ' Enter moves focus to the next control as Tab would, which raises Leave and so runs
        ' validation and recalculation.
        If e.KeyCode = Keys.Enter Then ProcessTabKey(True)

    End Sub

    ''' <summary>
    ''' A "*" from Kazu_Dake is treated as no number, so the placeholder is cleared and typing
    ''' starts from an empty box; otherwise the text is selected so new typing replaces it.
    ''' </summary>
    Private Sub TextBox_Setake_BSA_Enter(sender As Object, e As EventArgs) Handles TextBox_Setake_BSA.Enter

        temp_S = Kazu_Dake(TextBox_Setake_BSA.Text)
        If temp_S = "*" Then
            TextBox_Setake_BSA.Text = ""
            Exit Sub
        End If
        TextBox_Setake_BSA.SelectAll()

    End Sub

    Private Sub TextBox_Setake_BSA_MouseClick(sender As Object, e As EventArgs) Handles TextBox_Setake_BSA.MouseClick

        ' Repeats the Enter behaviour because a click inside a box that already has focus does not
        ' raise Enter again.
        temp_S = Kazu_Dake(TextBox_Setake_BSA.Text)
        If temp_S = "*" Then
            TextBox_Setake_BSA.Text = ""
            Exit Sub
        End If
        TextBox_Setake_BSA.SelectAll()

    End Sub

    Private Sub TextBox_Setake_BSA_Leave(sender As Object, e As EventArgs) Handles TextBox_Setake_BSA.Leave

        temp_S = Kazu_Dake(TextBox_Setake_BSA.Text)
        ' With no number, the stored height becomes 0 and the placeholder returns. Exiting here
        ' skips Keisan_BSA, so the formula labels keep whatever they last showed.
        If temp_S = "*" Then
            Setake_BSA = 0
            TextBox_Setake_BSA.Text = "***"
            TextBox_Setake_BSA.BackColor = iro_Check
            Exit Sub
        Else
            Setake_BSA = Double.Parse(temp_S)
        End If

        ' Out-of-range values are clamped, not rejected. Typing 250 stores 200, and the modal
        ' warning shows both the typed 250 and the 200 used. The labels on MsgBox1B are set each
        ' time because the same dialog serves every warning.
        If Setake_BSA < 30 Then
            Setake_BSA = 30
            MsgBox1B.Label_1_MsgBox1B.Text = "＊　身長は 30 - 200 cm で　＊　 　 "
            MsgBox1B.Label_2_MsgBox1B.Text = "入力 ： " & temp_S & "　　→　30 cm　で　計算します"
            MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()
        ElseIf Setake_BSA > 200 Then
            Setake_BSA = 200
            MsgBox1B.Label_1_MsgBox1B.Text = "＊　身長は 30 - 200 cm で　＊　 　 "
            MsgBox1B.Label_2_MsgBox1B.Text = "入力 ： " & temp_S & "　　→　200 cm　で　計算します"
            MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()
        End If

        ' Writes the clamped value back through Keta_Moji with 0, removes the placeholder colour,
        ' and recomputes with the stored weight, which may still be 0.
        TextBox_Setake_BSA.Text = Keta_Moji(Setake_BSA, 0)
        TextBox_Setake_BSA.BackColor = Color.White
        Keisan_BSA(Setake_BSA, Mekata_BSA)

    End Sub

    Private Sub TextBox_Mekata_BSA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_Mekata_BSA.KeyPress

        ' Weight also accepts '.', so decimal values such as 62.5 can be typed.
        If Not ("0"c <= e.KeyChar And e.KeyChar <= "9"c Or e.KeyChar = "."c Or e.KeyChar = ControlChars.Back) Then e.Handled = True

    End Sub

    Private Sub TextBox_Mekata_BSA_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox_Mekata_BSA.KeyDown

        If e.KeyCode = Keys.Enter Then ProcessTabKey(True)

    End Sub

    Private Sub TextBox_Mekata_BSA_Enter(sender As Object, e As EventArgs) Handles TextBox_Mekata_BSA.Enter

        temp_S = Kazu_Dake(TextBox_Mekata_BSA.Text)
        If temp_S = "*" Then
            TextBox_Mekata_BSA.Text = ""
            Exit Sub
        End If
        TextBox_Mekata_BSA.SelectAll()

    End Sub

    Private Sub TextBox_Mekata_BSA_MouseClick(sender As Object, e As EventArgs) Handles TextBox_Mekata_BSA.MouseClick

        temp_S = Kazu_Dake(TextBox_Mekata_BSA.Text)
        If temp_S = "*" Then
            TextBox_Mekata_BSA.Text = ""
            Exit Sub
        End If
        TextBox_Mekata_BSA.SelectAll()

    End Sub

    Private Sub TextBox_Mekata_BSA_Leave(sender As Object, e As EventArgs) Handles TextBox_Mekata_BSA.Leave

        ' Same flow as height, applied to weight: a placeholder when no number is found, otherwise
        ' a clamp to 3–150 kg with a warning, a write-back through Keta_Moji with 1, then a
        ' recompute.
        temp_S = Kazu_Dake(TextBox_Mekata_BSA.Text)
        If temp_S = "*" Then
            Mekata_BSA = 0
            TextBox_Mekata_BSA.Text = "***"
            TextBox_Mekata_BSA.BackColor = iro_Check
            Exit Sub
        Else
            Mekata_BSA = Double.Parse(temp_S)
        End If

        ' For example, typing 1.5 stores 3, and the warning shows the typed 1.5 beside the 3 kg
        ' used.
        If Mekata_BSA < 3 Then
            Mekata_BSA = 3
            MsgBox1B.Label_1_MsgBox1B.Text = "＊　体重は 3 - 150 kg で　＊ "
            MsgBox1B.Label_2_MsgBox1B.Text = "入力 ： " & temp_S & "　　→　 3 kg　で　計算します"
            MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()
        ElseIf Mekata_BSA > 150 Then
            Mekata_BSA = 150
            MsgBox1B.Label_1_MsgBox1B.Text = "＊　体重は 3 - 150 kg で　＊　 "
            MsgBox1B.Label_2_MsgBox1B.Text = "入力 ： " & temp_S & "　　→　150 kg　で　計算します"
            MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()
        End If

        TextBox_Mekata_BSA.Text = Keta_Moji(Mekata_BSA, 1)
        TextBox_Mekata_BSA.BackColor = Color.White
        Keisan_BSA(Setake_BSA, Mekata_BSA)

    End Sub

    Private Sub Button_Clear_Click(sender As Object, e As EventArgs) Handles Button_Clear.Click

        ' Resets every kidney-function input to zero with a placeholder and the iro_Check
        ' background, then zeroes the results and blanks their labels; the body-surface fields are
        ' left as they are.
        Age_Calc = 0
        TextBox_Age_Calc.Text = "**"
        TextBox_Age_Calc.BackColor = iro_Check

        Setake_Calc = 0
        TextBox_Setake_Calc.Text = "***"
        TextBox_Setake_Calc.BackColor = iro_Check

        Mekata_Calc = 0
        TextBox_Mekata_Calc.Text = "**"
        TextBox_Mekata_Calc.BackColor = iro_Check

        sCCr_Calc = 0
        TextBox_sCCr2_Calc.Text = "*.**"
        TextBox_sCCr2_Calc.BackColor = iro_Check

        sCys_Calc = 0
        TextBox_sCys2_Calc.Text = "*.**"
        TextBox_sCys2_Calc.BackColor = iro_Check

        eCCr_CG = 0
        eGFR_cr = 0
        eGFR_cys = 0

        Label_eGFR_H2.Text = "**.**"
        Label_eGFR_K2.Text = "**.**"
        Label_eCCr_K2.Text = "**.**"
        Label_eCCr_H2.Text = "**.**"
        Label_Yasuda2.Text = "**.**"
        Label_eGFRcys_H2.Text = "**.**"
        Label_eGFRcys_K2.Text = "**.**"
        Label_DuBios2.Text = "*.**"

    End Sub
    Private Sub Button_clear_BSA_Click(sender As Object, e As EventArgs) Handles Button_clear_BSA.Click

        ' Zeroing both stored values means Keisan_BSA returns early until both boxes are filled in
        ' again.
        Setake_BSA = 0
        TextBox_Setake_BSA.Text = "＊＊＊"
        TextBox_Setake_BSA.BackColor = iro_Check

        Mekata_BSA = 0
        TextBox_Mekata_BSA.Text = "＊＊"
        TextBox_Mekata_BSA.BackColor = iro_Check

        ' Every formula label goes back to a placeholder, so no result from the previous height
        ' and weight stays on screen.
        Label_DuBios2_BSA.Text = "*..**"
        Label_Takahira12_BSA.Text = "*..**"
        Label_Takahira22_BSA.Text = "*..**"
        Label_Fujimoto12_BSA.Text = "*..**"
        Label_Fujimoto22_BSA.Text = "*..**"
        Label_Fujimoto32_BSA.Text = "*..**"
        Label_Mosteller2_BSA.Text = "*..**"
        Label_Kurazumi12_BSA.Text = "*..**"
        Label_Kurazumi22_BSA.Text = "*..**"
        Label_Kurazumi32_BSA.Text = "*..**"
        Label_Schlich12_BSA.Text = "*..**"
        Label_Schlich22_BSA.Text = "*..**"

    End Sub

    Private Sub Label_Box_Click(sender As Object, e As EventArgs) Handles Label_Box.Click

        ' Each link handler stages an address in temp_S and two prompt lines, then passes all
        ' three to Link_Kakunin_2B.
        temp_S = "https://www.sample-vendor.example/"
        Msg_Label_1 = "ホームページ：SAMPLE－VENDOR"
        Msg_Label_2 = "表示しますか？"
        Link_Kakunin_2B(Msg_Label_1, Msg_Label_2, temp_S)

    End Sub

    ''' <summary>
    ''' Asks through the modal MsgBox2B before opening h3; any answer other than "Yes" copies the
    ''' address to the clipboard instead, so it can still be pasted elsewhere.
    ''' </summary>
    Private Sub Link_Kakunin_2B(h1 As String, h2 As String, h3 As String)

        MsgBox2B.Label_1_MsgBox2B.Text = h1
        MsgBox2B.Label_2_MsgBox2B.Text = h2
        ' ShowDialog blocks until the dialog closes, so Msg_Button_No is read only after the user
        ' has answered.
        MsgBox2B.ShowDialog()

        If Msg_Button_No = "Yes" Then
            ' UseShellExecute = True lets Process.Start hand the address to its default handler,
            ' such as the browser for a web address; with .NET's default of False, the address
            ' would be run as an executable path.
            Dim psi1 As New System.Diagnostics.ProcessStartInfo With {
                .FileName = h3,
                .UseShellExecute = True
            }
            Process.Start(psi1)
        Else
            Clipboard.SetText(h3)
        End If

    End Sub
    Private Sub Label_Sansyou02_Click(sender As Object, e As EventArgs) Handles Label_Sansyou02.Click

        ' Same pattern as Label_Box_Click, with a different address and title.
        temp_S = "https://jcog.jp/doctor/tool/calc/"
        Msg_Label_1 = "・体表面積、Ccr計算：日本臨床腫瘍研究グループ"
        Msg_Label_2 = "表示しますか？"
        Link_Kakunin_2B(Msg_Label_1, Msg_Label_2, temp_S)

    End Sub

    Private Sub Label_Sansyou01_Click(sender As Object, e As EventArgs) Handles Label_Sansyou01.Click

        temp_S = "https://jsnp.org/egfr/"
        Msg_Label_1 = "・薬物投与量設定に使用する腎機能推算式： 日本腎臓病薬物療法学会"
        Msg_Label_2 = "表示しますか？"
        Link_Kakunin_2B(Msg_Label_1, Msg_Label_2, temp_S)

    End Sub

    Private Sub Label_Sansyou03_Click(sender As Object, e As EventArgs) Handles Label_Sansyou03.Click

        temp_S = "https://kango.mynavi.jp/contents/nurseplus/career_skillup/20241228-2175945/"
        Msg_Label_1 = "・クレアチニンクリアランスとは？ 計算式や基準値・eGFRとの違い"
        Msg_Label_2 = "表示しますか？"
        Link_Kakunin_2B(Msg_Label_1, Msg_Label_2, temp_S)

    End Sub

    Private Sub Button__Age_Calc_Click(sender As Object, e As EventArgs) Handles Button__Age_Calc.Click

    End Sub

End Class
