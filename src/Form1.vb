' A start screen with no window controls, which either quits the application or hands over to
' MainForm and closes itself.
Option Explicit On
Option Infer On
Option Strict On

Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '終了ボタンのみ
        Me.ControlBox = False
    End Sub

    Private Sub Button_Quit_Click(sender As Object, e As EventArgs) Handles Button_Quit.Click
        Application.Exit()
    End Sub

    Private Sub Button_Next_Click(sender As Object, e As EventArgs) Handles Button_Next.Click
        MainForm.Show()
        ' Makes MainForm the application's main form before this form closes, so closing this form
        ' does not end the application.
        My.Application.ApplicationContext.MainForm = MainForm
        Me.Close()
    End Sub
End Class
