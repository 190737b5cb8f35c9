' Computes body surface area with twelve formulas for the BSA tab, and wires up its height and
' weight text boxes, clear buttons and reference-link labels. Height and weight pass each box's
' KeyPress filter. On Leave they are parsed, clamped and stored in the shared Setake_BSA and
' Mekata_BSA fields, and each Leave then calls Keisan_BSA with both fields, so the results refresh
' whichever box was edited last. Link labels stage an address and dialog texts in shared fields
' (temp_S, Msg_Label_1, Msg_Label_2, Msg_Button_Text, Msg_Button_Color) before calling
' Link_Kakunin_1B, which copies the address, shows MsgBox1B and then opens it. Nearly every
' handler reuses the shared scratch field temp_S, so its value means something only right after
' the line that sets it.
Partial Public Class MainForm
    Inherits Form

#Region "Dim定義"

#End Region

#Region "BSA 表作成"
    ''' <summary>
    ''' Each formula is a power law in height (cm) and weight (kg), and the results go only to the
    ''' labels; nothing is returned or stored. Coefficients listed in the comments as e.g. 72.46 are
    ''' applied as 72.46/10000, i.e. 0.007246, giving m². Worked example with H=170 and W=60: the
    ''' square-root formula gives sqrt(60*170/3600) = sqrt(2.833) ≈ 1.683.
    ''' </summary>
    Private Sub Keisan_BSA( _
       ByVal Setake_h As Double, _
       ByVal Mekata_h As Double _
    )

        ' A product of zero means at least one stored value is still 0 (its initial value, a
        ' cleared value or "*" input). In that case the labels are left as they are.
        If (Setake_h * Mekata_h = 0) Then Exit Sub 'どちらかに値が入っていない場合は計算しない。

        '<!-- DuBois :Archives of Internal Medicine 17:863 , 1916 ----------------->
        '
        'BSA(m2)=W^0.425*H^0.725*0.007184
        '
        '<!-- Takahira -------------------------------------------------------------->
        '
        'BSA(m2)=W^0.425*H^0.725*72.46

        temp_D1 = (Mekata_h ^ 0.425)
        ' temp_D1 and temp_D2 are form fields reused as scratch by every formula. Each formula
        ' overwrites both before using them, so no value carries over between formulas.
        temp_D2 = (Setake_h ^ 0.725)

        Dim temp_BSA As Double = (temp_D1 * temp_D2 * 0.007184)
        Label_DuBios2_BSA.Text = Keta_Moji(temp_BSA, 3)

        '<!-- Takahira ------------------------------------------------------------>
        'BSA(m2)=W^0.425*H^0.725*72.46
        temp_D1 = (Mekata_h ^ 0.425)
        temp_D2 = (Setake_h ^ 0.725)
        ' Dividing by 10000 turns the listed coefficient into the m² constant: 72.46/10000 =
        ' 0.007246, matching the comment's form.
        temp_BSA = (temp_D1 * temp_D2 * 72.46 / 10000)
        Label_Takahira12_BSA.Text = Keta_Moji(temp_BSA, 3)

        '<!-- 修正Takahira（DuBois法に近い）------------------------------------>
        'BSA(m2)=W^0.427*H^0.715*74.49
        temp_D1 = (Mekata_h ^ 0.427)
        temp_D2 = (Setake_h ^ 0.715)
        temp_BSA = (temp_D1 * temp_D2 * 74.49 / 10000)
        Label_Takahira22_BSA.Text = Keta_Moji(temp_BSA, 3)

        '<!-- Fujimoto -------------------------------------------------------->
        ' 子供用 -> 生後11～17歳 Z=X^0.655*Y^0.473*95.68
        'BSA(m2)=W^0.4734*H^0.6554*95.68
        'Z=Vp=BSA（＆㎡）、X＝身長（＆㎝）、Y＝体重（＆㎏）
        temp_D1 = (Setake_h ^ 0.655)
        temp_D2 = (Mekata_h ^ 0.473)

        ' From this formula on, temp_D1 holds the height term and temp_D2 the weight term, the
        ' reverse of the three formulas above; the product is the same either way.
        temp_BSA = (temp_D1 * temp_D2 * 95.68 / 10000)
        Label_Fujimoto12_BSA.Text = Keta_Moji(temp_BSA, 3)


        ' 大人用１ -> 18歳以上　Z=X^0.362*Y^0.423*381.89
        'BSA(m2)=W^0.423*H^0.362*381.89
        'Z=Vp=BSA（＆㎡）、X＝身長（＆㎝）、Y＝体重（Kg）
        temp_D1 = (Setake_h ^ 0.362)
        temp_D2 = (Mekata_h ^ 0.423)

        temp_BSA = (temp_D1 * temp_D2 * 381.89 / 10000)
        Label_Fujimoto22_BSA.Text = Keta_Moji(temp_BSA, 3)

        ' 大人用２
        'Z=X^0.663*Y^0.444*88.83
        'BSA(m2)=W^0.444*H^0.663*88.83

        temp_D1 = (Setake_h ^ 0.663)
        temp_D2 = (Mekata_h ^ 0.444)

        temp_BSA = (temp_D1 * temp_D2 * 88.83 / 10000)
        Label_Fujimoto32_BSA.Text = Keta_Moji(temp_BSA, 3)
        '------------------------------------------------------------------------------------------

        '<!-- Mosteller:N Engl J Med 317:1098, 1987 ----------------------------------->
        'BSA(m2)＝((W*H)/3600)^0.5
        'BSA(m2)=((W×H)/3,600)^1/2

        temp_D1 = Mekata_h * Setake_h / 3600

        ' Math.Sqrt is the ^0.5 of the comment. With 170 cm and 60 kg, temp_D1 = 10200/3600 ≈
        ' 2.833 and the result is about 1.683.
        temp_BSA = Math.Sqrt(temp_D1)
        Label_Mosteller2_BSA.Text = Keta_Moji(temp_BSA, 3)

        '------------------------------------------------------------------------------------------
        '【Kurazumi (健康科学　2009 年　31 巻　P. 27-31）】
        '一般成人（18 歳以上): Vp=0.100259(m2)*W(kg)^0.383*H(cm)^0.693
        'JISA 1989 年:Vp=0.072377(m2)*W(kg)^0.362*H(cm)^0.833
        '児童（6 - 18 歳未満): Vp=0.110529(m2)*W(kg)^0.445*H(cm)^0.627
        'Takahira :Vp=0.007246(m2)*W(kg)^0.425*H(cm)^0.725

        'これは大雑把な BSA を求めるのみで使う：
        ' ・「高さ：Ｐ」が求める「Vp」のこと！
        ' ・温度の係数 0.0924 は省く。
        '
        '【一般成人（18 歳以上)】
        temp_D1 = (Setake_h ^ 0.693)
        temp_D2 = (Mekata_h ^ 0.383)
        temp_BSA = (temp_D1 * temp_D2 * 100.315 / 10000)
        Label_Kurazumi12_BSA.Text = Keta_Moji(temp_BSA, 3)

        '【JISA 1989 年】
        temp_D1 = (Setake_h ^ 0.833)
        temp_D2 = (Mekata_h ^ 0.362)
        temp_BSA = (temp_D1 * temp_D2 * 53.189 / 10000)
        Label_Kurazumi22_BSA.Text = Keta_Moji(temp_BSA, 3)

        '【児童（6 - 18 歳未満）】
        temp_D1 = (Setake_h ^ 0.627)
        temp_D2 = (Mekata_h ^ 0.445)
        temp_BSA = (temp_D1 * temp_D2 * 110.529 / 10000)
        Label_Kurazumi32_BSA.Text = Keta_Moji(temp_BSA, 3)

        '＊＊Schlich :
        'BSA（cubic cm）＝0.7457*Wt^0.425*Ht^0.725 :（再掲)
        'BSA (m2)=0.007457*W(kg)^0.425*H(cm)^0.725:（再掲)
        'AGE 0.5-17.11 Vp=0.00976*W(kg)^0.46*H(cm)^1.08
        'AGE 17.01-82.52 Vp=0.005795*W(kg)^0.38*H(cm)^1.24
        '
        '> Vp（cm3）と課題1で設問した身長（cm）と体重（kg）を入力すると，体表面積 BSA（m2)が表示される。

        ' 基本式

        'Vp= K * W(kg)^X * H(cm)^Y*
        '
        ' パラメーター
        '
        'AGE 0.5-17.11 Vp = 0.00976 * W(kg) ^ 0.46 * H(cm) ^ 1.08:（再掲)
        'AGE 17.01-82.52 Vp = 0.005795 * W(kg) ^ 0.38 * H(cm) ^ 1.24:（再掲)

        '【AGE 0.5-17.11】
        temp_D1 = (Setake_h ^ 1.08)
        temp_D2 = (Mekata_h ^ 0.46)

        temp_BSA = (temp_D1 * temp_D2 * 9.75482 / 10000)
        Label_Schlich12_BSA.Text = Keta_Moji(temp_BSA, 3)

        '【AGE 17.01-82.52】
        temp_D1 = (Setake_h ^ 1.24)
        temp_D2 = (Mekata_h ^ 0.38)
        temp_BSA = (temp_D1 * temp_D2 * 5.79479 / 10000)
        Label_Schlich22_BSA.Text = Keta_Moji(temp_BSA, 3)

    End Sub
    ''' <summary>
    ''' Setting e.Handled to True drops the character, so only digits and Backspace are typed into
    ''' the height box; no decimal point is accepted here.
    ''' </summary>
    Private Sub TextBox_Setake_BSA_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Setake_BSA.KeyPress
        '押されたキーが 0～9でない場合は、イベントをキャンセルする
        '例では0～9まで、バックスペースキーも入るようにしています
        If ("0"c <= e.KeyChar And e.KeyChar <= "9"c) Or e.KeyChar = ControlChars.Back Then
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' ProcessTabKey(True) moves focus to the next control in tab order, which raises Leave on this
    ''' box and so triggers parsing and recalculation.
    ''' </summary>
    Private Sub TextBox_Setake_BSA_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Setake_BSA.KeyDown
        'Enterキーが押されたか調べる
        If e.KeyCode = Keys.Enter Then
            'フォーカスを移動する
            '（KeyPressイベントハンドラでこの処理を行うと、音が鳴る場合がある）
            Me.ProcessTabKey(True)
        End If
    End Sub
    ''' <summary>
    ''' When Kazu_Dake returns "*", the box is treated as holding no value and is emptied for
    ''' typing; otherwise the existing number is selected so typing replaces it.
    ''' </summary>
    Private Sub TextBox_Setake_BSA_Enter(sender As Object, e As System.EventArgs) Handles TextBox_Setake_BSA.Enter
        temp_S = Kazu_Dake(TextBox_Setake_BSA.Text)

        If temp_S = "*" Then
            TextBox_Setake_BSA.Text = ""
        Else
            TextBox_Setake_BSA.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Repeats the Enter logic, so clicking into an already focused box also clears a placeholder
    ''' or selects the number.
    ''' </summary>
    Private Sub TextBox_Setake_BSA_MouseClick(sender As Object, e As System.EventArgs) Handles TextBox_Setake_BSA.MouseClick
        temp_S = Kazu_Dake(TextBox_Setake_BSA.Text)

        If temp_S = "*" Then
            TextBox_Setake_BSA.Text = ""
        Else
            TextBox_Setake_BSA.SelectAll()
        End If
    End Sub
    Private Sub TextBox_Setake_BSA_Leave(sender As Object, e As System.EventArgs) Handles TextBox_Setake_BSA.Leave
        temp_S = Kazu_Dake(TextBox_Setake_BSA.Text)

        ' A "*" result stores 0, which makes Keisan_BSA skip, and paints the box with iro_Check;
        ' this branch makes no recalculation call.
        If temp_S = "*" Then
            Setake_BSA = 0
            TextBox_Setake_BSA.Text = "***"
            TextBox_Setake_BSA.BackColor = iro_Check

        Else
            ' Double.Parse runs on whatever Kazu_Dake returned. The value is then clamped to
            ' 30–200 cm; e.g. 250 becomes 200, and the modal MsgBox1B reports the substitution
            ' before the code continues.
            Setake_BSA = Double.Parse(temp_S)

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

            ' The box is rewritten from the clamped value, so the displayed height matches what
            ' Keisan_BSA receives.
            TextBox_Setake_BSA.Text = Keta_Moji(Setake_BSA, 0)
            TextBox_Setake_BSA.BackColor = Color.White

            ' Passes the stored weight as well, so results appear only once both boxes hold
            ' nonzero values.
            Keisan_BSA(Setake_BSA, Mekata_BSA)

        End If

    End Sub
    ''' <summary>
    ''' Unlike the height box, '.' is allowed here so that weights can have decimals.
    ''' </summary>
    Private Sub TextBox_Mekata_BSA_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Mekata_BSA.KeyPress
        '押されたキーが 0～9でない場合は、イベントをキャンセルする
        '例では0～9まで、バックスペースキーも入るようにしています
        If ("0"c <= e.KeyChar And e.KeyChar <= "9"c) Or e.KeyChar = "."c Or e.KeyChar = ControlChars.Back Then
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox_Mekata_BSA_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Mekata_BSA.KeyDown
        'Enterキーが押されたか調べる
        If e.KeyCode = Keys.Enter Then
            'フォーカスを移動する
            '（KeyPressイベントハンドラでこの処理を行うと、音が鳴る場合がある）
            Me.ProcessTabKey(True)
        End If
    End Sub
    Private Sub TextBox_Mekata_BSA_Enter(sender As Object, e As System.EventArgs) Handles TextBox_Mekata_BSA.Enter
        temp_S = Kazu_Dake(TextBox_Mekata_BSA.Text)
        If temp_S = "*" Then
            TextBox_Mekata_BSA.Text = ""
        Else
            TextBox_Mekata_BSA.SelectAll()
        End If
    End Sub
    Private Sub TextBox_Mekata_BSA_MouseClick(sender As Object, e As System.EventArgs) Handles TextBox_Mekata_BSA.MouseClick
        temp_S = Kazu_Dake(TextBox_Mekata_BSA.Text)
        If temp_S = "*" Then
            TextBox_Mekata_BSA.Text = ""
        Else
            TextBox_Mekata_BSA.SelectAll()
        End If
    End Sub
    Private Sub TextBox_Mekata_BSA_Leave(sender As Object, e As System.EventArgs) Handles TextBox_Mekata_BSA.Leave
        temp_S = Kazu_Dake(TextBox_Mekata_BSA.Text)

        If temp_S = "*" Then
            Mekata_BSA = 0
            TextBox_Mekata_BSA.Text = "***"
            TextBox_Mekata_BSA.BackColor = iro_Check
        Else
            ' Weight is clamped to 3–150 kg; e.g. 1.5 becomes 3 with a dialog. It is then
            ' redisplayed through Keta_Moji with 1 where height uses 0.
            Mekata_BSA = Double.Parse(temp_S)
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

        End If

    End Sub
    ''' <summary>
    ''' Copies a fixed document address to the clipboard and shows it in MsgBox1B; unlike
    ''' Link_Kakunin_1B, it never opens the address.
    ''' </summary>
    Private Sub Label_Sansyou01_Click(sender As Object, e As System.EventArgs)

        temp_S = "https://cdn.jsn.or.jp/data/CKD2018.pdf "

        Clipboard.SetText(temp_S)
        MsgBox1B.Label_1_MsgBox1B.Text = temp_S
        MsgBox1B.Label_2_MsgBox1B.Text = "ダウンロード先：クリップボードにコピーしました。"
        MsgBox1B.Button_Close_MsgBox1B.Text = "閉じる"
        MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Go
        MsgBox1B.ShowDialog()
    End Sub
    ''' <summary>
    ''' UseShellExecute = True lets Process.Start hand a web address to the default browser instead
    ''' of trying to run it as a program.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As System.EventArgs)
        Dim psi As New System.Diagnostics.ProcessStartInfo
        psi.FileName = "https://jsnp.org/egfr/"
        psi.UseShellExecute = True
        System.Diagnostics.Process.Start(psi)

    End Sub
    ''' <summary>
    ''' Resets the separate calculator inputs and results, not the BSA tab. Each input goes to 0
    ''' with a placeholder and iro_Check, and the stored results and their labels are zeroed or
    ''' masked.
    ''' </summary>
    Private Sub Button_Clear_Click(sender As Object, e As System.EventArgs) Handles Button_Clear.Click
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
        DuBois_BSA = 0

        Label_eGFR_H2.Text = "**.**"
        Label_eGFR_K2.Text = "**.**"
        Label_eCCr_K2.Text = "**.**"
        Label_eCCr_H2.Text = "**.**"
        Label_Yasuda2.Text = "**.**"
        Label_eGFRcys_H2.Text = "**.**"
        Label_eGFRcys_K2.Text = "**.**"
        Label_DuBios2.Text = "*.**"

    End Sub
    ''' <summary>
    ''' Setting both stored values to 0 means that a later Leave on one box skips Keisan_BSA until
    ''' the other box is refilled.
    ''' </summary>
    Private Sub Button_clear_BSA_Click(sender As Object, e As System.EventArgs) Handles Button_clear_BSA.Click
        Setake_BSA = 0
        TextBox_Setake_BSA.Text = "＊＊＊"
        TextBox_Setake_BSA.BackColor = iro_Check

        Mekata_BSA = 0
        TextBox_Mekata_BSA.Text = "＊＊"
        TextBox_Mekata_BSA.BackColor = iro_Check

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
#End Region

#Region "各種計算式部品"

#Region "各種情報リンク"

    ''' <summary>
    ''' Shows MsgBox2B modally, then branches on the shared Msg_YesNo: exactly "Yes" opens h3
    ''' through the shell, and any other value copies h3 to the clipboard instead.
    ''' </summary>
    Private Sub Link_Kakunin_2B(ByVal h1 As String, ByVal h2 As String, ByVal h3 As String)

        MsgBox2B.Label_1_MsgBox2B.Text = h1
        MsgBox2B.Label_2_MsgBox2B.Text = h2
        MsgBox2B.ShowDialog()

        If Msg_YesNo = "Yes" Then
            Dim psi As New System.Diagnostics.ProcessStartInfo
            psi.FileName = h3
            psi.UseShellExecute = True
            System.Diagnostics.Process.Start(psi)
        Else
            Clipboard.SetText(h3) 'クリップボードにコピーする

        End If

    End Sub
    ''' <summary>
    ''' Callers must set temp_S and the four Msg_ fields first. The address in temp_S is always
    ''' copied, and the dialog blocks until it is closed. Only then, and only if Msg_Label_2 is
    ''' exactly "リンク先", is the address also opened.
    ''' </summary>
    Private Sub Link_Kakunin_1B()

        Clipboard.SetText(temp_S) 'クリップボードにコピーする
        MsgBox1B.Label_1_MsgBox1B.Text = Msg_Label_1
        MsgBox1B.Label_2_MsgBox1B.Text = Msg_Label_2 & "：クリップボードに コピーしました"
        MsgBox1B.Button_Close_MsgBox1B.Text = Msg_Button_Text
        MsgBox1B.Button_Close_MsgBox1B.BackColor = Msg_Button_Color
        MsgBox1B.ShowDialog()

        If Msg_Label_2 = "リンク先" Then
            Dim psi As New System.Diagnostics.ProcessStartInfo
            psi.FileName = temp_S
            psi.UseShellExecute = True
            Process.Start(psi)
        End If

    End Sub
    ''' <summary>
    ''' Each label handler only stages the address and dialog texts. Setting Msg_Label_2 to "リンク先"
    ''' makes Link_Kakunin_1B open the address after copying it.
    ''' </summary>
    Private Sub Label_01_Sansyou_Click_1(sender As Object, e As EventArgs) Handles Label_01_Sansyou.Click

        temp_S = "https://jsnp.org/egfr/"
        Msg_Label_1 = "・薬物投与量設定に使用する腎機能推算式 ： 日本腎臓病薬物療法学会"
        Msg_Label_2 = "リンク先"
        Msg_Button_Text = "閉じる"
        Msg_Button_Color = iro_Go

        Call Link_Kakunin_1B()
    End Sub
    Private Sub Label_Sansyou02_Click(sender As Object, e As EventArgs) Handles Label_Sansyou02.Click

        temp_S = "https://jcog.jp/doctor/tool/calc/"
        Msg_Label_1 = "・体表面積、Ccr計算 ：日本臨床腫瘍研究グループ"
        Msg_Label_2 = "リンク先"
        Msg_Button_Text = "閉じる"
        Msg_Button_Color = iro_Go

        Call Link_Kakunin_1B()
    End Sub
    Private Sub Label_Sansyou03_Click(sender As Object, e As EventArgs) Handles Label_Sansyou03.Click


        temp_S = "https://kango.mynavi.jp/contents/nurseplus/career_skillup/20241228-2175945/"
        Msg_Label_1 = "クレアチニンクリアランスとは？ ：NursePlus"
        Msg_Label_2 = "リンク先"
        Msg_Button_Text = "閉じる"
        Msg_Button_Color = iro_Go

        Call Link_Kakunin_1B()
    End Sub
    Private Sub Label_Box_About_Click(sender As Object, e As EventArgs) Handles Label_Box_About.Click

        temp_S = "https://www.sample-maker.example/"
        Msg_Label_1 = "ホームページ：SAMPLE－MAKER"
        Msg_Label_2 = "リンク先"
        Msg_Button_Text = "閉じる"
        Msg_Button_Color = iro_Go

        Call Link_Kakunin_1B()
    End Sub

    ''' <summary>
    ''' InputBox shows 95 as the default. Its return value, an empty string on Cancel, is written to
    ''' TextBox_Age_Calc with no parsing or range check here.
    ''' </summary>
    Private Sub Button_Age_Calc_Click(sender As Object, e As EventArgs)
        Dim Msg_1 = "年齢を入力して下さい"
        Dim Msg_2 = "値：入力"
        Dim Hanner

        Hanner = 95

        temp_S = InputBox(Msg_1, Msg_2, Hanner)
        TextBox_Age_Calc.Text = temp_S
    End Sub

#End Region

#End Region

End Class
