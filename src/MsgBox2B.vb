''' <summary>
''' Yes/no dialog. On load, its caption is set to the confirmation prefix plus the application
''' title, or to the assembly name without its extension when the title is empty. Each button writes
''' "Yes" or "No" to MainForm.Msg_YesNo and then closes the dialog, so the answer is there once the
''' dialog has closed. Closing it any other way leaves that value as it was.
''' </summary>
Public NotInheritable Class MsgBox2B
    Private Msg_YesNo = "はい、いいえ"

    Private Sub MsgBox2B_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Item_Text As String

        If My.Application.Info.Title <> "" Then
            Item_Text = My.Application.Info.Title
        Else
            Item_Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        Me.Text = String.Format("確認 - {0}", Item_Text)
    End Sub

    Private Sub Button_No_MsgBox2B_Click(sender As Object, e As EventArgs) Handles Button_No_MsgBox2B.Click
        Msg_YesNo = "いいえ" ' 重要！"Yes" or "No"　ーーーーーーーーーー
        MainForm.Msg_YesNo = "No" ' 重要！"Yes" or "No"　ーーーーーーーー
        Me.Close() ' ウィンドウを閉じる
    End Sub

    Private Sub Button_Yes_MsgBox2B_Click(sender As Object, e As EventArgs) Handles Button_Yes_MsgBox2B.Click
        Msg_YesNo = "はい" ' 重要！"Yes" or "No"　ーーーーーーーーーーー
        MainForm.Msg_YesNo = "Yes" ' 重要！"Yes" or "No"　ーーーーーーーーー
        Me.Close() ' ウィンドウを閉じる
    End Sub
End Class
