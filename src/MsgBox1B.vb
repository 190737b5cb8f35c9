''' <summary>
''' Dialog with one button. On load, its caption is set to the confirmation prefix plus the
''' application title, or to the assembly name without its extension when the title is empty. The
''' button closes the dialog.
''' </summary>
Public NotInheritable Class MsgBox1B

    Private Sub MsgBox1B_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Item_Text As String

        If My.Application.Info.Title <> "" Then
            Item_Text = My.Application.Info.Title
        Else
            Item_Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        Me.Text = String.Format("確認 - {0}", Item_Text)
    End Sub

    Private Sub Button_Close_MsgBox1B_Click(sender As Object, e As EventArgs) Handles Button_Close_MsgBox1B.Click
        Me.Close() ' ウィンドウを閉じる
    End Sub
End Class
