<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MsgBox1B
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
        Button_Close_MsgBox1B = New Button()
        Label_1_MsgBox1B = New Label()
        Label_2_MsgBox1B = New Label()
        SuspendLayout()
        ' 
        ' Button_Close_MsgBox1B
        ' 
        Button_Close_MsgBox1B.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Button_Close_MsgBox1B.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        Button_Close_MsgBox1B.Cursor = Cursors.Hand
        Button_Close_MsgBox1B.DialogResult = DialogResult.Cancel
        Button_Close_MsgBox1B.Font = New Font("ＭＳ Ｐゴシック", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_Close_MsgBox1B.Location = New Point(176, 147)
        Button_Close_MsgBox1B.Name = "Button_Close_MsgBox1B"
        Button_Close_MsgBox1B.Size = New Size(93, 29)
        Button_Close_MsgBox1B.TabIndex = 0
        Button_Close_MsgBox1B.Text = "閉じる"
        Button_Close_MsgBox1B.UseVisualStyleBackColor = False
        ' 
        ' Label_1_MsgBox1B
        ' 
        Label_1_MsgBox1B.BackColor = Color.Transparent
        Label_1_MsgBox1B.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_1_MsgBox1B.Location = New Point(12, 8)
        Label_1_MsgBox1B.Name = "Label_1_MsgBox1B"
        Label_1_MsgBox1B.Size = New Size(422, 47)
        Label_1_MsgBox1B.TabIndex = 4
        Label_1_MsgBox1B.Text = "Label1"
        Label_1_MsgBox1B.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_2_MsgBox1B
        ' 
        Label_2_MsgBox1B.BackColor = Color.White
        Label_2_MsgBox1B.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_2_MsgBox1B.Location = New Point(12, 70)
        Label_2_MsgBox1B.Name = "Label_2_MsgBox1B"
        Label_2_MsgBox1B.Size = New Size(422, 47)
        Label_2_MsgBox1B.TabIndex = 5
        Label_2_MsgBox1B.Text = "Label2"
        Label_2_MsgBox1B.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' MsgBox1B
        ' 
        AutoScaleDimensions = New SizeF(6F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        CancelButton = Button_Close_MsgBox1B
        ClientSize = New Size(446, 187)
        Controls.Add(Label_2_MsgBox1B)
        Controls.Add(Label_1_MsgBox1B)
        Controls.Add(Button_Close_MsgBox1B)
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        Name = "MsgBox1B"
        Padding = New Padding(9, 8, 9, 8)
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        Text = "確認"
        ResumeLayout(False)
    End Sub

    Friend WithEvents Button_Close_MsgBox1B As Button
    Friend WithEvents Label_1_MsgBox1B As Label
    Friend WithEvents Label_2_MsgBox1B As Label
End Class
