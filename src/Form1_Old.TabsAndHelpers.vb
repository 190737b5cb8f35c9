' Drives the input side of the main window: a welcome dialog when the form is shown, a sex toggle
' button, a digits-only age box, closing through a tab, and copying Setake/Mekata values onto the
' BSA tab before calling Keisan_BSA. Dialogs go through the shared MsgBox1B and MsgBox2B forms,
' whose labels and buttons are set just before ShowDialog. Helper functions round a number to a
' fixed count of decimals as text, strip text down to digits and dots, and prompt for a number,
' returning "*" when the input is not numeric. The shared temp_S carries the selected tab name
' from one SelectedIndexChanged handler to the other, and Keta_Moji also overwrites it.
Partial Public Class Form1_Old
    Inherits System.Windows.Forms.Form

#Disable Warning IDE0051 ' 使用されていないプライベート メンバーを削除します
    ''' <summary>
    ''' Has no Handles clause. The close button's text and colour are left as the last dialog set
    ''' them.
    ''' </summary>
    Private Sub ToolStripAbout_Click(sender As Object, e As EventArgs)
        MsgBox1B.Label_1_MsgBox1B.Text = "＊　ToolStripAbout_Click "                 '表示記事 
        MsgBox1B.Label_2_MsgBox1B.Text = "ToolStripAbout_Click"
        MsgBox1B.ShowDialog()                 '確認ダイアログ 
    End Sub
#Enable Warning IDE0051 ' 使用されていないプライベート メンバーを削除します

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Msg_Label_1 = "入力項目 ： 性別、年齢、身長、体重 など"
        Msg_Label_2 = "クリックして　値を入力して下さい"
        Msg_Button_Close = "次へ"
        MsgKakunin1B(Msg_Label_1, Msg_Label_2, Msg_Button_Close, iro_Go)
    End Sub

    ''' <summary>
    ''' Fills the one-button dialog and shows it modally, so the caller waits until it is closed.
    ''' </summary>
    Private Sub MsgKakunin1B(h1 As String, h2 As String, h3 As String, h4 As Color)
        MsgBox1B.Label_1_MsgBox1B.Text = h1
        MsgBox1B.Label_2_MsgBox1B.Text = h2
        MsgBox1B.Button_Close_MsgBox1B.Text = h3
        MsgBox1B.Button_Close_MsgBox1B.BackColor = h4
        MsgBox1B.ShowDialog()
    End Sub
    ''' <summary>
    ''' Returns whatever Msg_YesNo holds once the two-button dialog closes.
    ''' </summary>
    Public Function Kakunin2B(h1 As String, h2 As String, h3 As String, h4 As String) As String
        MsgBox2B.Label_1_MsgBox2B.Text = h1
        MsgBox2B.Label_2_MsgBox2B.Text = h2
        MsgBox2B.Button_Yes_MsgBox2B.Text = h3
        MsgBox2B.Button_No_MsgBox2B.Text = h4

        MsgBox2B.ShowDialog()
        Kakunin2B = Msg_YesNo
    End Function

    Private Sub TabControl_MainForm_Clicked(sender As Object, e As EventArgs) Handles TabControl_Form1.SelectedIndexChanged
        ' The tab name is kept in shared temp_S so the second SelectedIndexChanged handler can
        ' read it.
        temp_S = TabControl_Form1.SelectedTab.Name
        Select Case temp_S
            Case "TabPage_Tojiru"
                Application.Exit()
        End Select
    End Sub
    Private Sub TabControl_Form1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl_Form1.SelectedIndexChanged
        If (temp_S = "TabPage_BSA") Then
            ' A product of zero means either value is still unset. Only then are Setake_Calc and
            ' Mekata_Calc copied, so values already on the BSA tab are not overwritten.
            If (Setake_BSA * Mekata_BSA = 0) Then
                Setake_BSA = Setake_Calc
                Mekata_BSA = Mekata_Calc
                TextBox_Setake_BSA.Text = TextBox_Setake_Calc.Text
                TextBox_Mekata_BSA.Text = TextBox_Mekata_Calc.Text
                Keisan_BSA(Setake_BSA, Mekata_BSA)
            End If
        End If
    End Sub

    Public Function Keta_Moji(hikisuu As Double, keta As Short) As String       '小数点いくつまでにするか String
        Dim syousuuten, seisuukei, seisuukei2 As String

        syousuuten = "."                                                        '小数点
        ' Scales, rounds half away from zero, then scales back. For example, 1.5 with keta 2 gives
        ' 150, which stays 150 and then becomes 1.5.
        temp_D = hikisuu * 10 ^ keta
        hikisuu = Math.Round(temp_D, MidpointRounding.AwayFromZero)             '四捨五入
        temp_D = hikisuu / (10 ^ keta)
        seisuukei = temp_D.ToString
        ' Pads with zeros and cuts keta digits after the point. "1.5" becomes "1.50", and "3" has
        ' no point, so it becomes "3.000000" and is cut to "3.00".
        If (keta > 0) Then
            Dim temp_I As Integer
            temp_I = seisuukei.IndexOf(syousuuten)
            If temp_I > 0 Then
                ' This overwrites the shared temp_S, which the tab handlers also use.
                temp_S = seisuukei & "000000"
            Else
                temp_S = seisuukei & ".000000"
                temp_I = temp_S.IndexOf(syousuuten)
            End If
            seisuukei2 = temp_S.Substring(0, temp_I + keta + 1)                  '小数点
        Else
            ' With keta zero or negative, the rounded text is returned unpadded. For example, 1234
            ' with keta -2 gives "1200".
            seisuukei2 = seisuukei
        End If

        Keta_Moji = seisuukei2
    End Function

    Public Function Kazu_Dake(hikisuu As String) As String
        Dim result As String
        Dim re As System.Text.RegularExpressions.Regex

        '検索パターンを作成（数字と．のみ）
        re = New System.Text.RegularExpressions.Regex("[^0-9.]")
        '空白にする（数字のみになる）
        result = re.Replace(hikisuu, "")
        '比較
        If Not (IsNumeric(result)) Then result = "*"

        Kazu_Dake = result
    End Function
    Public Function InQ_Kazu(dokokara As String) As String
        Dim source As String
        ' Cancel returns an empty string, which fails IsNumeric and so also ends as "*" after the
        ' warning.
        source = InputBox(dokokara & " を入力して下さい。", dokokara)
        If Not (IsNumeric(source)) Then
            MsgBox1B.Label_1_MsgBox1B.Text = "入力 ： " & source                 '表示記事 
            MsgBox1B.Label_2_MsgBox1B.Text = "入力は 数字(0-9) で！"
            MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()

            source = "*"

        End If

        InQ_Kazu = source
    End Function
    Private Sub Button_Sex_Click(sender As Object, e As EventArgs) Handles Button_Sex_Calc.Click
        ' Mod 2 plus 1 toggles between 1 and 2, and any start value of 0 becomes 1.
        Sex_Calc = Sex_Calc Mod 2
        Sex_Calc += 1
        If Sex_Calc = 1 Then                                'どちらか
            Button_Sex_Calc.Text = "男性"
        Else
            Button_Sex_Calc.Text = "女性"
        End If
        Keisan_Check()

    End Sub

    Private Sub TextBox_Age_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_Age_Calc.KeyPress
        ' And binds tighter than Or, so the key passes if it is a digit or it is Backspace. Enter
        ' is suppressed here and handled in KeyDown.
        If Not ("0"c <= e.KeyChar And e.KeyChar <= "9"c Or e.KeyChar = ControlChars.Back) Then
            '0-9と、バックスペース以外の時は、イベントをキャンセルする
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_Age_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox_Age_Calc.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' 次のコントロールへ移動する
            ProcessTabKey(True)
        End If
    End Sub
End Class
