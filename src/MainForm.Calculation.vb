' Takes age, height, weight, serum creatinine and cystatin entries, clamps or rejects each one as
' focus leaves its box, and recomputes kidney-function estimates once enough inputs are present.
' Each Leave handler parses the text through Kazu_Dake into a shared field (Age_Calc, Setake_Calc,
' Mekata_Calc, sCCr_Calc, sCys_Calc). A value of 0 in that field means "not entered". The handler
' then calls Keisan_Check, Keisan_DuBois or both. Results are stored in eCCr_CG, eGFR_cr and
' eGFR_cys so that Keisan_DuBois can rescale them by body surface area without recomputing them.
' Sex_Calc, set elsewhere, chooses between the value-1 and value-2 coefficient branches, and the
' scratch fields temp_S and temp_D are reassigned before every read.
Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' When Kazu_Dake yields "*", Age_Calc is set to 0 so Keisan_Check skips every formula, and the
    ''' box shows a placeholder in the warning color. Otherwise the age is clamped to 18–95 and a
    ''' dialog reports the change; for example, typing 12 stores 18 and shows "12 → 18".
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
            MsgBox1B.Label_1_MsgBox1B.Text = "＊　年齢は　18 - 95 歳で　＊　 　 "
            MsgBox1B.Label_2_MsgBox1B.Text = "入力 ： " & temp_S & "　　→　95 歳　で　計算します"
            MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()
        End If
        ' The box is rewritten with the clamped value so the displayed and stored ages agree. Only
        ' Keisan_Check is needed here because surface area does not depend on age.
        TextBox_Age_Calc.Text = Keta_Moji(Age_Calc, 0)
        TextBox_Age_Calc.BackColor = Color.White
        Keisan_Check()
    End Sub

    ''' <summary>
    ''' A box whose content Kazu_Dake reports as "*" is emptied so the user can type fresh.
    ''' Otherwise all its text is selected so the first keystroke replaces it. The MouseClick
    ''' handler repeats this because a click places the caret and would drop the selection.
    ''' </summary>
    Private Sub TextBox_Age_Enter(sender As Object, e As EventArgs) Handles TextBox_Age_Calc.Enter
        temp_S = Kazu_Dake(TextBox_Age_Calc.Text)
        If temp_S = "*" Then
            TextBox_Age_Calc.Text = "" : Exit Sub
        End If
        TextBox_Age_Calc.SelectAll()
    End Sub

    Private Sub TextBox_Age_MouseClick(sender As Object, e As EventArgs) Handles TextBox_Age_Calc.MouseClick
        temp_S = Kazu_Dake(TextBox_Age_Calc.Text)
        If temp_S = "*" Then
            TextBox_Age_Calc.Text = "" : Exit Sub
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
    ''' Typing in the height box is limited to digits and Backspace, so heights are entered in whole
    ''' centimetres.
    ''' </summary>
    Private Sub TextBox_Setake_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_Setake_Calc.KeyPress
        If Not ((e.KeyChar >= "0"c And e.KeyChar <= "9"c) Or e.KeyChar = ControlChars.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Return behaves like Tab. Moving focus forward raises Leave, which commits the typed value.
    ''' </summary>
    Private Sub TextBox_Setake_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox_Setake_Calc.KeyDown
        If e.KeyCode = Keys.Return Then
            ProcessTabKey(True)
        End If
    End Sub
    Private Sub TextBox_Setake_Enter(sender As Object, e As EventArgs) Handles TextBox_Setake_Calc.Enter
        temp_S = Kazu_Dake(TextBox_Setake_Calc.Text)
        If temp_S = "*" Then
            TextBox_Setake_Calc.Text = "" : Exit Sub
        End If
        TextBox_Setake_Calc.SelectAll()
    End Sub
    Private Sub TextBox_Setake_MouseClick(sender As Object, e As EventArgs) Handles TextBox_Setake_Calc.MouseClick
        temp_S = Kazu_Dake(TextBox_Setake_Calc.Text)
        If temp_S = "*" Then
            TextBox_Setake_Calc.Text = "" : Exit Sub
        End If
        TextBox_Setake_Calc.SelectAll()
    End Sub
    ''' <summary>
    ''' Same flow as the age box, with a clamp to 100–190 cm; for example, typing 200 stores 190 and
    ''' reports it in the dialog.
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
        ' Height affects only the surface area and the values scaled by it. The stored results are
        ' therefore rescaled instead of rerunning Keisan_Check.
        Keisan_DuBois(Setake_Calc, Mekata_Calc)
    End Sub

    ''' <summary>
    ''' The weight, creatinine and cystatin boxes also accept ".", because these values carry
    ''' decimals.
    ''' </summary>
    Private Sub TextBox_Mekata_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_Mekata_Calc.KeyPress
        If Not ((e.KeyChar >= "0"c And e.KeyChar <= "9"c) Or e.KeyChar = "."c Or e.KeyChar = ControlChars.Back) Then
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox_Mekata_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox_Mekata_Calc.KeyDown
        If e.KeyCode = Keys.Return Then
            ProcessTabKey(True)
        End If
    End Sub
    Private Sub TextBox_Mekata_Enter(sender As Object, e As EventArgs) Handles TextBox_Mekata_Calc.Enter
        temp_S = Kazu_Dake(TextBox_Mekata_Calc.Text)
        If temp_S = "*" Then
            TextBox_Mekata_Calc.Text = "" : Exit Sub
        End If
        TextBox_Mekata_Calc.SelectAll()
    End Sub
    Private Sub TextBox_Mekata_MouseClick(sender As Object, e As EventArgs) Handles TextBox_Mekata_Calc.MouseClick
        temp_S = Kazu_Dake(TextBox_Mekata_Calc.Text)
        If temp_S = "*" Then
            TextBox_Mekata_Calc.Text = "" : Exit Sub
        End If
        TextBox_Mekata_Calc.SelectAll()
    End Sub
    ''' <summary>
    ''' Weight is clamped to 20–150 kg and is redisplayed with digit argument 1, unlike the
    ''' whole-number age and height.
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
        ' The surface area is refreshed first, so the formulas run by Keisan_Check read the area
        ' for the new weight.
        Keisan_DuBois(Setake_Calc, Mekata_Calc)
        Keisan_Check()
    End Sub
    Private Sub TextBox_sCCr2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_sCCr2_Calc.KeyPress
        If Not ((e.KeyChar >= "0"c And e.KeyChar <= "9"c) Or e.KeyChar = "."c Or e.KeyChar = ControlChars.Back) Then
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox_sCCr2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox_sCCr2_Calc.KeyDown
        If e.KeyCode = Keys.Return Then
            ProcessTabKey(True)
        End If
    End Sub
    Private Sub TextBox_sCCr2_Enter(sender As Object, e As EventArgs) Handles TextBox_sCCr2_Calc.Enter
        temp_S = Kazu_Dake(TextBox_sCCr2_Calc.Text)
        If temp_S = "*" Then
            TextBox_sCCr2_Calc.Text = "" : Exit Sub
        End If
        TextBox_sCCr2_Calc.SelectAll()
    End Sub
    Private Sub TextBox_sCCr2_MouseClick(sender As Object, e As EventArgs) Handles TextBox_sCCr2_Calc.MouseClick
        temp_S = Kazu_Dake(TextBox_sCCr2_Calc.Text)
        If temp_S = "*" Then
            TextBox_sCCr2_Calc.Text = "" : Exit Sub
        End If
        TextBox_sCCr2_Calc.SelectAll()
    End Sub
    ''' <summary>
    ''' Creatinine has no range clamp. A typed 0 leaves sCCr_Calc at 0, which Keisan_Check treats
    ''' like a missing value, so the formulas never divide by it or raise it to a negative power.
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
        If Not ((e.KeyChar >= "0"c And e.KeyChar <= "9"c) Or e.KeyChar = "."c Or e.KeyChar = ControlChars.Back) Then
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox_sCys2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox_sCys2_Calc.KeyDown
        If e.KeyCode = Keys.Return Then
            ProcessTabKey(True)
        End If
    End Sub
    Private Sub TextBox_sCys2_Enter(sender As Object, e As EventArgs) Handles TextBox_sCys2_Calc.Enter
        temp_S = Kazu_Dake(TextBox_sCys2_Calc.Text)
        If temp_S = "*" Then
            TextBox_sCys2_Calc.Text = "" : Exit Sub
        End If
        TextBox_sCys2_Calc.SelectAll()
    End Sub
    Private Sub TextBox_sCys2_MouseClick(sender As Object, e As EventArgs) Handles TextBox_sCys2_Calc.MouseClick
        temp_S = Kazu_Dake(TextBox_sCys2_Calc.Text)
        If temp_S = "*" Then
            TextBox_sCys2_Calc.Text = "" : Exit Sub
        End If
        TextBox_sCys2_Calc.SelectAll()
    End Sub
    ''' <summary>
    ''' Same flow as the creatinine box, but the value feeds only the cystatin formula.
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
    ''' Each formula runs only when the product of its inputs is positive. Missing inputs are 0, and
    ''' the clamps and key filters admit no negative values, so a positive product means every input
    ''' is present. For example, age 60, weight 0 and creatinine 1.0 skip Keisan_CCr but still run
    ''' Keisan_eGFRcreat, which needs no weight.
    ''' </summary>
    Private Sub Keisan_Check()
        If Age_Calc * Mekata_Calc * sCCr_Calc > 0 Then
            Keisan_CCr()
        End If
        If Age_Calc * sCCr_Calc > 0 Then
            Keisan_eGFRcreat()
        End If
        If Age_Calc * sCys_Calc > 0 Then
            Keisan_eGFRcys()
        End If
    End Sub

    ''' <summary>
    ''' Cockcroft–Gault clearance, scaled by 0.85 when Sex_Calc is not 1. For age 60, weight 60 kg,
    ''' creatinine 1.0 and Sex_Calc 1, the result is (80×60)/72 = 66.67, and Label_Yasuda2 gets
    ''' (176−60)×60/100 = 69.60. With Sex_Calc 2 the values are 56.67 and 58.80.
    ''' </summary>
    Private Sub Keisan_CCr()
        If Sex_Calc = 1 Then
            temp_D = ((140 - Age_Calc) * Mekata_Calc) / (72 * sCCr_Calc)
            eCCr_CG = temp_D
            temp_D = ((176 - Age_Calc) * Mekata_Calc) / (100 * sCCr_Calc)
            Label_Yasuda2.Text = Keta_Moji(temp_D, 2)
        Else
            temp_D = (0.85 * (140 - Age_Calc) * Mekata_Calc) / (72 * sCCr_Calc)
            eCCr_CG = temp_D
            temp_D = ((158 - Age_Calc) * Mekata_Calc) / (100 * sCCr_Calc)
            Label_Yasuda2.Text = Keta_Moji(temp_D, 2)
        End If
        ' The raw result is kept in eCCr_CG. The label normalized to 1.73 is written only when a
        ' surface area exists, for example 66.67×1.73/1.695 ≈ 68.04; otherwise the label keeps its
        ' previous text.
        Label_eCCr_K2.Text = Keta_Moji(eCCr_CG, 2)
        If DuBois_BSA > 0 Then
            temp_D = eCCr_CG * 1.73 / DuBois_BSA
            Label_eCCr_H2.Text = Keta_Moji(temp_D, 2)
        End If
    End Sub

    ''' <summary>
    ''' eGFR from creatinine and age is 194×Cr^−1.094×age^−0.287, multiplied by 0.739 when Sex_Calc
    ''' is 2. Age 60 and creatinine 1.0 give about 59.9, or 44.3 with the 0.739 factor.
    ''' </summary>
    Private Sub Keisan_eGFRcreat()
        temp_D = 194 * CDbl(sCCr_Calc) ^ -1.094 * CDbl(Age_Calc) ^ -0.287
        If Sex_Calc = 2 Then
            temp_D *= 0.739
        End If
        eGFR_cr = temp_D
        Label_eGFR_H2.Text = Keta_Moji(eGFR_cr, 2)
        ' Converts the per-1.73 m² value to the patient's own area, for example 59.9×1.695/1.73 ≈
        ' 58.7. Without an area the label shows a placeholder.
        If DuBois_BSA > 0 Then
            temp_D = eGFR_cr * DuBois_BSA / 1.73
            Label_eGFR_K2.Text = Keta_Moji(temp_D, 2)
        Else
            Label_eGFR_K2.Text = "**.**"
        End If
    End Sub

    ''' <summary>
    ''' Cystatin eGFR is 104×Cys^−1.019×0.996^age, multiplied by 0.929 when Sex_Calc is not 1, minus
    ''' 8. Cystatin 1.0 and age 60 give 104×0.786 − 8 ≈ 73.8, or about 68.0 with the 0.929 factor.
    ''' Because of the subtraction, large cystatin values can bring the result to 0 or below.
    ''' </summary>
    Private Sub Keisan_eGFRcys()
        If Sex_Calc = 1 Then
            eGFR_cys = 104 * CDbl(sCys_Calc) ^ -1.019 * (0.996 ^ CDbl(Age_Calc)) - 8
        Else
            eGFR_cys = 104 * CDbl(sCys_Calc) ^ -1.019 * (0.996 ^ CDbl(Age_Calc)) * 0.929 - 8
        End If
        Label_eGFRcys_H2.Text = Keta_Moji(eGFR_cys, 2)
        ' Unlike the creatinine path, nothing is written to this label when the area is 0.
        If DuBois_BSA > 0 Then
            temp_D = eGFR_cys * DuBois_BSA / 1.73
            Label_eGFRcys_K2.Text = Keta_Moji(temp_D, 2)
        End If
    End Sub

    ''' <summary>
    ''' Du Bois surface area is 0.007184×W^0.425×H^0.725; 170 cm and 60 kg give about 1.695 m². The
    ''' area is reset to 0 first, so it stays 0 and leaves its dependent labels untouched until both
    ''' height and weight are set. The gate reads the fields and the formula reads the parameters,
    ''' and both callers pass the same fields.
    ''' </summary>
    Private Sub Keisan_DuBois(Setake_h As Double, Mekata_h As Double)
        DuBois_BSA = 0
        If Setake_Calc * Mekata_Calc >= 1 Then
            temp_D1 = Mekata_h ^ 0.425
            temp_D2 = Setake_h ^ 0.725
            DuBois_BSA = temp_D1 * temp_D2 * 0.007184
            Label_DuBios2.Text = Keta_Moji(DuBois_BSA, 3)
            ' Rescales the stored results to the new area. Each one is skipped while it is 0 or
            ' below, which covers results never computed and a cystatin result of 0 or less.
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
