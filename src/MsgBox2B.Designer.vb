<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MsgBox2B
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Button_No_MsgBox2B = New Button()
        Label_1_MsgBox2B = New Label()
        Label_2_MsgBox2B = New Label()
        Button_Yes_MsgBox2B = New Button()
        SuspendLayout()
        ' 
        ' Button_No_MsgBox2B
        ' 
        Button_No_MsgBox2B.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Button_No_MsgBox2B.BackColor = Color.White
        Button_No_MsgBox2B.Cursor = Cursors.Hand
        Button_No_MsgBox2B.DialogResult = DialogResult.Cancel
        Button_No_MsgBox2B.Font = New Font("ＭＳ Ｐゴシック", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_No_MsgBox2B.Location = New Point(239, 147)
        Button_No_MsgBox2B.Name = "Button_No_MsgBox2B"
        Button_No_MsgBox2B.Size = New Size(93, 29)
        Button_No_MsgBox2B.TabIndex = 0
        Button_No_MsgBox2B.Text = "いいえ"
        Button_No_MsgBox2B.UseVisualStyleBackColor = False
        ' 
        ' Label_1_MsgBox2B
        ' 
        Label_1_MsgBox2B.BackColor = Color.Transparent
        Label_1_MsgBox2B.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_1_MsgBox2B.Location = New Point(12, 8)
        Label_1_MsgBox2B.Name = "Label_1_MsgBox2B"
        Label_1_MsgBox2B.Size = New Size(422, 47)
        Label_1_MsgBox2B.TabIndex = 4
        Label_1_MsgBox2B.Text = "Label1"
        Label_1_MsgBox2B.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_2_MsgBox2B
        ' 
        Label_2_MsgBox2B.BackColor = Color.White
        Label_2_MsgBox2B.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_2_MsgBox2B.Location = New Point(12, 70)
        Label_2_MsgBox2B.Name = "Label_2_MsgBox2B"
        Label_2_MsgBox2B.Size = New Size(422, 47)
        Label_2_MsgBox2B.TabIndex = 5
        Label_2_MsgBox2B.Text = "Label2"
        Label_2_MsgBox2B.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Button_Yes_MsgBox2B
        ' 
        Button_Yes_MsgBox2B.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Button_Yes_MsgBox2B.BackColor = Color.White
        Button_Yes_MsgBox2B.Cursor = Cursors.Hand
        Button_Yes_MsgBox2B.DialogResult = DialogResult.Cancel
        Button_Yes_MsgBox2B.Font = New Font("ＭＳ Ｐゴシック", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_Yes_MsgBox2B.Location = New Point(118, 147)
        Button_Yes_MsgBox2B.Name = "Button_Yes_MsgBox2B"
        Button_Yes_MsgBox2B.Size = New Size(93, 29)
        Button_Yes_MsgBox2B.TabIndex = 6
        Button_Yes_MsgBox2B.Text = "はい"
        Button_Yes_MsgBox2B.UseVisualStyleBackColor = False
        ' 
        ' MsgBox2B
        ' 
        AutoScaleDimensions = New SizeF(6F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        CancelButton = Button_No_MsgBox2B
        ClientSize = New Size(446, 187)
        Controls.Add(Button_Yes_MsgBox2B)
        Controls.Add(Label_2_MsgBox2B)
        Controls.Add(Label_1_MsgBox2B)
        Controls.Add(Button_No_MsgBox2B)
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        Name = "MsgBox2B"
        Padding = New Padding(9, 8, 9, 8)
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        Text = "確認"
        ResumeLayout(False)
    End Sub

    Friend WithEvents Button_No_MsgBox2B As Button
    Friend WithEvents Label_1_MsgBox2B As Label
    Friend WithEvents Label_2_MsgBox2B As Label
    Friend WithEvents Button_Yes_MsgBox2B As Button
End Class
