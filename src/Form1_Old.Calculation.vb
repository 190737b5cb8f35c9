' Form logic for a kidney-function calculator in which each numeric text box filters keystrokes,
' clears its placeholder on entry, and on leaving parses, clamps and redisplays its value into a
' form-level field. Leaving the height or weight box recomputes body surface area and rescales any
' results already held. Leaving the age, weight or a lab box runs Keisan_Check, which calls
' each formula only when the fields it needs are nonzero. The formulas keep unadjusted results in
' eCCr_CG, eGFR_cr and eGFR_cys and write both those and their body-size-rescaled forms to labels,
' so what is shown depends on the order in which boxes are filled. Unusable input sets its field
' to 0, which the later steps use as the signal to skip work.
Partial Public Class Form1_Old
    Inherits System.Windows.Forms.Form

    ''  temp values

    ''' <summary>
    ''' A "*" result sets Age_Calc to 0, shows "**" and stops; otherwise the age is clamped to
    ''' 18–95, so 12 becomes 18 and a modal dialog reports both the typed text and 18. Keisan_Check
    ''' then reruns the results with the new age.
    ''' </summary>
    Private Sub TextBox_Age_Leave(sender As Object, e As EventArgs) Handles TextBox_Age_Calc.Leave
        temp_S = Kazu_Dake(TextBox_Age_Calc.Text)
        If temp_S = "*" Then
            Age_Calc = 0
            TextBox_Age_Calc.Text = "**"
            TextBox_Age_Calc.BackColor = iro_Check
            Exit Sub
        End If
        Age_Calc = Double.Parse(temp_S)
        If Age_Calc < 18 Then
            Age_Calc = 18
            MsgBox1B.Label_1_MsgBox1B.Text = "＊　年齢は　18 - 95 歳で　＊ "
            MsgBox1B.Label_2_MsgBox1B.Text = "入力 ： " & temp_S & "　　→　18 歳　で　計算します"
            MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()
        ElseIf Age_Calc > 95 Then
            Age_Calc = 95
            MsgBox1B.Label_1_MsgBox1B.Text = "＊　年齢は　18 - 95 歳で　＊ "
            MsgBox1B.Label_2_MsgBox1B.Text = "入力 ： " & temp_S & "　　→　95 歳　で　計算します"
            MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()
        End If
        TextBox_Age_Calc.Text = Keta_Moji(Age_Calc, 0)
        TextBox_Age_Calc.BackColor = Color.White
        Keisan_Check()
    End Sub


    ''' <summary>
    ''' Clears the placeholder so the user types into an empty box; otherwise it selects the text so
    ''' typing replaces it.
    ''' </summary>
    Private Sub TextBox_Age_Enter(sender As Object, e As EventArgs) Handles TextBox_Age_Calc.Enter
        temp_S = Kazu_Dake(TextBox_Age_Calc.Text)
        If temp_S = "*" Then
            TextBox_Age_Calc.Text = ""
            Exit Sub
        End If
        TextBox_Age_Calc.SelectAll()

    End Sub

    ''' <summary>
    ''' Same as the Enter handler, so a click into an already focused box also clears or selects.
    ''' </summary>
    Private Sub TextBox_Age_MouseClick(sender As Object, e As EventArgs) Handles TextBox_Age_Calc.MouseClick
        temp_S = Kazu_Dake(TextBox_Age_Calc.Text)
        If temp_S = "*" Then
            TextBox_Age_Calc.Text = ""
            Exit Sub
        End If
        TextBox_Age_Calc.SelectAll()
    End Sub

    Private Sub TextBox_Age_Mouse_Enter(sender As Object, e As EventArgs) Handles TextBox_Age_Calc.MouseEnter

    End Sub

    Private Sub TextBox_Age_LostFocus(sender As Object, e As EventArgs) Handles TextBox_Age_Calc.Leave

    End Sub

    Private Sub TextBox_Age_Activated(sender As Object, e As EventArgs) Handles TextBox_Age_Calc.GotFocus

    End Sub

    Private Sub TextBox_Age_GotFocus(sender As Object, e As EventArgs) Handles TextBox_Age_Calc.GotFocus

    End Sub

    Private Sub TextBox_Age_TextChanged(sender As Object, e As EventArgs) Handles TextBox_Age_Calc.TextChanged

    End Sub

    ''' <summary>
    ''' Accepts only digits and Backspace, so the height box takes no decimal point, unlike the
    ''' other filtered boxes; because And binds tighter than Or, the test reads as (digit) Or
    ''' Backspace.
    ''' </summary>
    Private Sub TextBox_Setake_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_Setake_Calc.KeyPress
        If Not ("0"c <= e.KeyChar And e.KeyChar <= "9"c Or e.KeyChar = ControlChars.Back) Then
            ''  tekigai no moji wa nyuuryoku fukanou 
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control in tab order, which raises Leave and so runs
    ''' validation just as Tab would.
    ''' </summary>
    Private Sub TextBox_Setake_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox_Setake_Calc.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.ProcessTabKey(True)
        End If
    End Sub

    Private Sub TextBox_Setake_Enter(sender As Object, e As EventArgs) Handles TextBox_Setake_Calc.Enter
        temp_S = Kazu_Dake(TextBox_Setake_Calc.Text)
        If temp_S = "*" Then
            TextBox_Setake_Calc.Text = ""
            Exit Sub
        End If
        TextBox_Setake_Calc.SelectAll()
    End Sub

    Private Sub TextBox_Setake_MouseClick(sender As Object, e As EventArgs) Handles TextBox_Setake_Calc.MouseClick
        temp_S = Kazu_Dake(TextBox_Setake_Calc.Text)
        If temp_S = "*" Then
            TextBox_Setake_Calc.Text = ""
            Exit Sub
        End If
        TextBox_Setake_Calc.SelectAll()
    End Sub

    ''' <summary>
    ''' Follows the age pattern with a 100–190 range, so 200 is shown and used as 190. Unlike the
    ''' age handler it then recalculates body surface area. On the "*" path it exits before
    ''' Keisan_DuBois, so DuBois_BSA keeps its previous value.
    ''' </summary>
    Private Sub TextBox_Setake_Leave(sender As Object, e As EventArgs) Handles TextBox_Setake_Calc.Leave
        temp_S = Kazu_Dake(TextBox_Setake_Calc.Text)
        If temp_S = "*" Then
            Setake_Calc = 0
            TextBox_Setake_Calc.Text = "***"
            TextBox_Setake_Calc.BackColor = iro_Check
            Exit Sub
        End If
        Setake_Calc = Double.Parse(temp_S)

        If Setake_Calc < 100 Then
            Setake_Calc = 100
            MsgBox1B.Label_1_MsgBox1B.Text = "＊　身長は 100 - 190 cm で　＊　 　  "
            MsgBox1B.Label_2_MsgBox1B.Text = "入力 ： " & temp_S & "　　→　100 cm　で　計算します"
            MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()
        ElseIf Setake_Calc > 190 Then
            Setake_Calc = 190
            MsgBox1B.Label_1_MsgBox1B.Text = "＊　身長は 100 - 190 cm で　＊　 　  "
            MsgBox1B.Label_2_MsgBox1B.Text = "入力 ： " & temp_S & "　　→　190 cm　で　計算します"
            MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()
        End If
        TextBox_Setake_Calc.Text = Keta_Moji(Setake_Calc, 0)
        TextBox_Setake_Calc.BackColor = Color.White
        ' Also passes the current weight, which stays 0 until the weight box is accepted; in that
        ' case Keisan_DuBois leaves DuBois_BSA at 0.
        Keisan_DuBois(Setake_Calc, Mekata_Calc)

    End Sub
    ''' <summary>
    ''' Same filter as height but also allows '.', so the weight can be fractional.
    ''' </summary>
    Private Sub TextBox_Mekata_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_Mekata_Calc.KeyPress
        If Not ("0"c <= e.KeyChar And e.KeyChar <= "9"c Or e.KeyChar = "."c Or e.KeyChar = ControlChars.Back) Then
            ''  tekigai no moji wa nyuuryoku fukanou 
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_Mekata_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox_Mekata_Calc.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.ProcessTabKey(True)
        End If
    End Sub

    Private Sub TextBox_Mekata_Enter(sender As Object, e As EventArgs) Handles TextBox_Mekata_Calc.Enter
        temp_S = Kazu_Dake(TextBox_Mekata_Calc.Text)
        If temp_S = "*" Then
            TextBox_Mekata_Calc.Text = ""
            Exit Sub
        End If
        TextBox_Mekata_Calc.SelectAll()
    End Sub

    Private Sub TextBox_Mekata_MouseClick(sender As Object, e As EventArgs) Handles TextBox_Mekata_Calc.MouseClick
        temp_S = Kazu_Dake(TextBox_Mekata_Calc.Text)
        If temp_S = "*" Then
            TextBox_Mekata_Calc.Text = ""
            Exit Sub
        End If
        TextBox_Mekata_Calc.SelectAll()
    End Sub

    ''' <summary>
    ''' Same flow as the height handler with a 20–150 range, so 12.5 becomes 20 before body surface
    ''' area and the results are recalculated.
    ''' </summary>
    Private Sub TextBox_Mekata_Leave(sender As Object, e As EventArgs) Handles TextBox_Mekata_Calc.Leave
        temp_S = Kazu_Dake(TextBox_Mekata_Calc.Text)
        If temp_S = "*" Then
            Mekata_Calc = 0
            TextBox_Mekata_Calc.Text = "***"
            TextBox_Mekata_Calc.BackColor = iro_Check
            Exit Sub
        End If
        Mekata_Calc = Double.Parse(temp_S)
        If Mekata_Calc < 20 Then
            Mekata_Calc = 20
            MsgBox1B.Label_1_MsgBox1B.Text = "＊　体重は 20 - 150 kg で　＊　 　 "
            MsgBox1B.Label_2_MsgBox1B.Text = "入力 ： " & temp_S & "　　→　 20 kg　で　計算します"
            MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()
        ElseIf Mekata_Calc > 150 Then
            Mekata_Calc = 150
            MsgBox1B.Label_1_MsgBox1B.Text = "＊　体重は 20 - 150 kg で　＊　 　  "
            MsgBox1B.Label_2_MsgBox1B.Text = "入力 ： " & temp_S & "　　→　150 kg　で　計算します"
            MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()
        End If
        TextBox_Mekata_Calc.Text = Keta_Moji(Mekata_Calc, 1)
        TextBox_Mekata_Calc.BackColor = Color.White
        Keisan_DuBois(Setake_Calc, Mekata_Calc)
        Keisan_Check()
    End Sub
    Private Sub TextBox_sCCr2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_sCCr2_Calc.KeyPress
        If Not ("0"c <= e.KeyChar And e.KeyChar <= "9"c Or e.KeyChar = "."c Or e.KeyChar = ControlChars.Back) Then
            ''  tekigai no moji wa nyuuryoku fukanou 
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_sCCr2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox_sCCr2_Calc.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.ProcessTabKey(True)
        End If
    End Sub

    Private Sub TextBox_sCCr2_Enter(sender As Object, e As EventArgs) Handles TextBox_sCCr2_Calc.Enter
        temp_S = Kazu_Dake(TextBox_sCCr2_Calc.Text)
        If temp_S = "*" Then
            TextBox_sCCr2_Calc.Text = ""
            Exit Sub
        End If
        TextBox_sCCr2_Calc.SelectAll()
    End Sub

    Private Sub TextBox_sCCr2_MouseClick(sender As Object, e As EventArgs) Handles TextBox_sCCr2_Calc.MouseClick
        temp_S = Kazu_Dake(TextBox_sCCr2_Calc.Text)
        If temp_S = "*" Then
            TextBox_sCCr2_Calc.Text = ""
            Exit Sub
        End If
        TextBox_sCCr2_Calc.SelectAll()
    End Sub

    ''' <summary>
    ''' Creatinine gets no range clamp, only the "*" check; an accepted value runs Keisan_Check,
    ''' which recomputes every formula whose inputs are now all nonzero.
    ''' </summary>
    Private Sub TextBox_sCCr2_Leave(sender As Object, e As EventArgs) Handles TextBox_sCCr2_Calc.Leave
        temp_S = Kazu_Dake(TextBox_sCCr2_Calc.Text)
        If temp_S = "*" Then
            sCCr_Calc = 0
            TextBox_sCCr2_Calc.Text = "*.**"
            TextBox_sCCr2_Calc.BackColor = iro_Check
            Exit Sub
        End If
        sCCr_Calc = Double.Parse(temp_S)
        TextBox_sCCr2_Calc.Text = Keta_Moji(sCCr_Calc, 2)
        TextBox_sCCr2_Calc.BackColor = Color.White
        Keisan_Check()
    End Sub

    Private Sub TextBox_sCys2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_sCys2_Calc.KeyPress
        If Not ("0"c <= e.KeyChar And e.KeyChar <= "9"c Or e.KeyChar = "."c Or e.KeyChar = ControlChars.Back) Then
            ''  tekigai no moji wa nyuuryoku fukanou 
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_sCys2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox_sCys2_Calc.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.ProcessTabKey(True)
        End If
    End Sub

    Private Sub TextBox_sCys2_Enter(sender As Object, e As EventArgs) Handles TextBox_sCys2_Calc.Enter
        temp_S = Kazu_Dake(TextBox_sCys2_Calc.Text)
        If temp_S = "*" Then
            TextBox_sCys2_Calc.Text = ""
            Exit Sub
        End If
        TextBox_sCys2_Calc.SelectAll()
    End Sub

    Private Sub TextBox_sCys2_MouseClick(sender As Object, e As EventArgs) Handles TextBox_sCys2_Calc.MouseClick
        temp_S = Kazu_Dake(TextBox_sCys2_Calc.Text)
        If temp_S = "*" Then
            TextBox_sCys2_Calc.Text = ""
            Exit Sub
        End If
        TextBox_sCys2_Calc.SelectAll()
    End Sub

    ''' <summary>
    ''' Mirrors the creatinine handler; a cystatin change also reruns creatinine clearance and
    ''' creatinine eGFR through Keisan_Check.
    ''' </summary>
    Private Sub TextBox_sCys2_Leave(sender As Object, e As EventArgs) Handles TextBox_sCys2_Calc.Leave
        temp_S = Kazu_Dake(TextBox_sCys2_Calc.Text)
        If temp_S = "*" Then
            sCys_Calc = 0
            TextBox_sCys2_Calc.Text = "*.**"
            TextBox_sCys2_Calc.BackColor = iro_Check
            Exit Sub
        End If
        sCys_Calc = Double.Parse(temp_S)
        TextBox_sCys2_Calc.Text = Keta_Moji(sCys_Calc, 2)
        TextBox_sCys2_Calc.BackColor = Color.White
        Keisan_Check()
    End Sub

    ''' <summary>
    ''' A product is above 0 only when every factor is positive, so a 0 from rejected input skips
    ''' that formula. For example, with weight still 0, clearance is skipped, but creatinine eGFR
    ''' still runs once age and creatinine are set.
    ''' </summary>
    Private Sub Keisan_Check()
        If Age_Calc * Mekata_Calc * sCCr_Calc > 0 Then Keisan_CCr()
        If Age_Calc * sCCr_Calc > 0 Then Keisan_eGFRcreat()
        If Age_Calc * sCys_Calc > 0 Then Keisan_eGFRcys()
    End Sub

    ''' <summary>
    ''' When Sex_Calc is 1, age 60, weight 60 and creatinine 1.0 give (140−60)×60/72 ≈ 66.67; any
    ''' other Sex_Calc value takes the 0.85 branch and gives ≈ 56.67.
    ''' </summary>
    Private Sub Keisan_CCr()
        If Sex_Calc = 1 Then
            ''  Shosei_Age
            temp_D = ((140 - Age_Calc) * Mekata_Calc) / (72 * sCCr_Calc)
            eCCr_CG = temp_D
            ' Second estimate, shown unadjusted: the same inputs give (176−60)×60/100 = 69.6, or
            ' (158−60)×60/100 = 58.8 in the other branch.
            temp_D = ((176 - Age_Calc) * Mekata_Calc) / (100 * sCCr_Calc)
            Label_Yasuda2.Text = Keta_Moji(temp_D, 2)
        Else
            ''  Joseia_Age
            temp_D = (0.85 * (140 - Age_Calc) * Mekata_Calc) / (72 * sCCr_Calc)
            eCCr_CG = temp_D
            temp_D = ((158 - Age_Calc) * Mekata_Calc) / (100 * sCCr_Calc)
            Label_Yasuda2.Text = Keta_Moji(temp_D, 2)
        End If
        Label_eCCr_K2.Text = Keta_Moji(eCCr_CG, 2)
        ''  show eCCr_H
        If DuBois_BSA > 0 Then
            ' Scales to a 1.73 body surface: 66.67 × 1.73 / 1.695 ≈ 68.04. While BSA is 0 this is
            ' skipped and the label keeps its previous text.
            temp_D = eCCr_CG * 1.73 / DuBois_BSA
            Label_eCCr_H2.Text = Keta_Moji(temp_D, 2)
        End If
    End Sub

    ''' <summary>
    ''' Power formula on creatinine and age: creatinine 1.0 and age 60 give 194 × 1 × 60^−0.287 ≈
    ''' 194 × 0.3088 ≈ 59.9.
    ''' </summary>
    Private Sub Keisan_eGFRcreat()
        ''==================================
        temp_D = 194 * CDbl(sCCr_Calc) ^ (-1.094) * CDbl(Age_Calc) ^ (-0.287)
        ' Applied only when Sex_Calc is 2; any other value, including an unset one, keeps the base
        ' result, so 59.9 becomes ≈ 44.3.
        If Sex_Calc = 2 Then temp_D *= 0.739
        eGFR_cr = temp_D
        Label_eGFR_H2.Text = Keta_Moji(eGFR_cr, 2)

        ''===================================

        If DuBois_BSA > 0 Then
            ' Converts the per-1.73 value to the patient's body size, the inverse of the clearance
            ' scaling: 59.9 × 1.695 / 1.73 ≈ 58.7.
            temp_D = eGFR_cr * DuBois_BSA / 1.73
            Label_eGFR_K2.Text = Keta_Moji(temp_D, 2)
        Else
            ' Placeholder when no BSA is available, so no adjusted value from earlier inputs is
            ' left beside the new eGFR.
            Label_eGFR_K2.Text = "**.**"
        End If
    End Sub


    Private Sub Keisan_eGFRcys()
        If Sex_Calc = 1 Then
            ' Cystatin 1.0 and age 60 give 104 × 1 × 0.996^60 − 8 ≈ 104 × 0.786 − 8 ≈ 73.8; the
            ' other branch multiplies by 0.929 before subtracting 8, giving ≈ 68.0.
            eGFR_cys = 104 * (CDbl(sCys_Calc) ^ (-1.019)) * (0.996 ^ CDbl(Age_Calc)) - 8
        Else
            eGFR_cys = 104 * (CDbl(sCys_Calc) ^ (-1.019)) * (0.996 ^ CDbl(Age_Calc)) * 0.929 - 8
        End If
        Label_eGFRcys_H2.Text = Keta_Moji(eGFR_cys, 2)
        ' With no BSA this adjusted label is left as it was, unlike the creatinine eGFR, which
        ' shows a placeholder.
        If DuBois_BSA > 0 Then
            temp_D = eGFR_cys * DuBois_BSA / 1.73
            Label_eGFRcys_K2.Text = Keta_Moji(temp_D, 2)
        End If
    End Sub

    ''' <summary>
    ''' Computes the surface area as weight^0.425 × height^0.725 × 0.007184, so 170 and 60 give
    ''' about 41.41 × 5.698 × 0.007184 ≈ 1.695. It then rescales whichever stored results are
    ''' positive, so the adjusted labels follow a height or weight change without rerunning the
    ''' formulas.
    ''' </summary>
    Private Sub Keisan_DuBois(Setake_h As Double, Mekata_h As Double)
        '' DuBois BSA
        '' 	BSA (cm2) = H-0.725 xW0.425 x 71.84 for both men and women 
        DuBois_BSA = 0
        ' The test reads the form fields rather than the parameters; both callers pass those same
        ' fields, so the values agree, and a 0 in either one skips everything below.
        If Not (Setake_Calc * Mekata_Calc < 1) Then
            temp_D1 = Mekata_h ^ 0.425
            temp_D2 = Setake_h ^ 0.725
            DuBois_BSA = temp_D1 * temp_D2 * 0.007184
            Label_DuBios2.Text = Keta_Moji(DuBois_BSA, 3)
            If eGFR_cr > 0 Then
                temp_D = eGFR_cr * DuBois_BSA / 1.73
                Label_eGFR_K2.Text = Keta_Moji(temp_D, 2)
            End If
            If eCCr_CG > 0 Then
                temp_D = eCCr_CG * 1.73 / DuBois_BSA
                Label_eCCr_H2.Text = Keta_Moji(temp_D, 2)
            End If
            If eGFR_cys > 0 Then
                temp_D = eGFR_cys * DuBois_BSA / 1.73
                Label_eGFRcys_K2.Text = Keta_Moji(temp_D, 2)
            End If

        End If
    End Sub


End Class
