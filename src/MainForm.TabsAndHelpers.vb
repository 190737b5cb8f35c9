' Event handlers and text helpers for the main form: tab switching, a sex toggle, digit-only age
' entry, and number formatting and checking. Choosing the tab named TabPage_Tojiru exits the
' application. Choosing the BSA tab copies height and weight from the calculation tab while either
' BSA value is still zero. Input that fails IsNumeric comes back as "*". Several members overwrite
' the shared temp_S and temp_D fields, so nothing left in them survives the next call.
Imports System.Text.RegularExpressions

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripAbout_Click(sender As Object, e As EventArgs)
        With MsgBox1B
            .Label_1_MsgBox1B.Text = "＊　ToolStripAbout_Click "
            .Label_2_MsgBox1B.Text = "ToolStripAbout_Click"
            .ShowDialog()
        End With
    End Sub

    ''' ------------------------------------------------------------------------
    ''' <summary>
    '''     Handles MainForm.Load event.
    ''' </summary>
    ''' <param name="sender">
    '''     The source of the event.
    ''' </param>
    ''' <param name="e">
    '''     The <see cref="EventArgs"/> instance containing the event data.
    ''' </param>
    ''' ------------------------------------------------------------------------
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub MainForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown

    End Sub

    Private Sub TabControl_MainForm_Clicked(sender As Object, e As EventArgs) Handles TabControl_MainForm.SelectedIndexChanged

        ' Stores the new tab name in the shared temp_S, which the other SelectedIndexChanged
        ' handler reads to decide whether the BSA tab was chosen.
        temp_S = TabControl_MainForm.SelectedTab.Name
        If temp_S = "TabPage_Tojiru" Then
            Application.Exit()
        End If

    End Sub


    Private Sub TabControl_MainForm_SelectedIndexChanged(ByVal sender As Object, e As EventArgs) Handles TabControl_MainForm.SelectedIndexChanged

        If temp_S = "TabPage_BSA" Then
            ' A product of zero means height or weight is still unset; only then are the
            ' calculation tab's values copied and the BSA computed, so values already on the BSA
            ' tab are kept.
            If Setake_BSA * Mekata_BSA = 0 Then
                Setake_BSA = Setake_Calc
                Mekata_BSA = Mekata_Calc
                TextBox_Setake_BSA.Text = TextBox_Setake_Calc.Text
                TextBox_Mekata_BSA.Text = TextBox_Mekata_Calc.Text
                Keisan_BSA(Setake_BSA, Mekata_BSA)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rounds half away from zero to keta decimal places, then pads with zeros and cuts to exactly
    ''' keta digits after the point; for 1.5 with keta 2, 150 stays 150, giving "1.5", padded to
    ''' "1.5000000" and cut to "1.50". With keta 0 the rounded text is returned unpadded.
    ''' </summary>
    Function Keta_Moji(ByVal hikisuu As Double, ByVal keta As Short) As String

        Dim temp_T As String = "."

        temp_D = hikisuu * (10 ^ (keta))
        hikisuu = System.Math.Round(temp_D, MidpointRounding.AwayFromZero)
        temp_D = hikisuu / (10 ^ (keta))
        Dim kekka As String = temp_D.ToString()

        If keta > 0 Then
            Dim sosuu As Integer
            sosuu = kekka.IndexOf(temp_T)
            If sosuu > 0 Then
                temp_S = kekka & "000000"
            Else
                ' Whole results such as "3" have no point, so one is added before padding and
                ' sosuu is looked up again in the new text.
                temp_S = kekka & "." & "000000"
                sosuu = temp_S.IndexOf(temp_T)
            End If
            kekka = temp_S.Substring(0, sosuu + keta + 1)
        End If

        Return kekka

    End Function

    Function Kazu_Dake(ByVal hikisuu As String) As String

        ' Removes every character except digits and dots, so "170cm" becomes "170"; an empty
        ' result fails IsNumeric and yields "*".
        Dim p As New Regex("[^0-9.]")
        Dim temp_S As String = p.Replace(hikisuu, "")

        If Not IsNumeric(temp_S) Then
            temp_S = "*"
        End If

        Return temp_S

    End Function

    Function InQ_Kazu(ByVal dokokara As String) As String

        Dim temp_S As String = InputBox(dokokara & " を入力して下さい。", dokokara)

        ' Cancelling the InputBox returns an empty string, which also fails the check, shows the
        ' warning and returns "*".
        If Not IsNumeric(temp_S) Then
            MsgBox1B.Label_1_MsgBox1B.Text = "入力 ： " & temp_S
            MsgBox1B.Label_2_MsgBox1B.Text = "入力は 数字(0-9) で！"
            MsgBox1B.Button_Close_MsgBox1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()
            temp_S = "*"
        End If

        Return temp_S

    End Function

    Private Sub Button_Sex_Click(sender As Object, e As EventArgs) Handles Button_Sex_Calc.Click

        ' Mod then add switches between 1 and 2; from 0, the first click gives 1.
        Sex_Calc = Sex_Calc Mod 2
        Sex_Calc = Sex_Calc + 1

        If Sex_Calc = 1 Then
            Button_Sex_Calc.Text = "男性"
        Else
            Button_Sex_Calc.Text = "女性"
        End If

        Keisan_Check()

    End Sub

    Private Sub TextBox_Age_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_Age_Calc.KeyPress

        ' ------------------------------------------------------------------------
        ' 数値以外を制御
        ' ------------------------------------------------------------------------
        If Not ("0"c <= e.KeyChar And e.KeyChar <= "9"c Or e.KeyChar = ControlChars.Back) Then
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox_Age_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox_Age_Calc.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus to the next control in tab order, as Tab would.
            Me.ProcessTabKey(True)
        End If

    End Sub

End Class
