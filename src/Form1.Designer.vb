<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Button_Next = New Button()
        Button_Quit = New Button()
        Label1 = New Label()
        PictureBox01 = New PictureBox()
        CType(PictureBox01, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Button_Next
        ' 
        Button_Next.BackColor = Color.FromArgb(CByte(192), CByte(255), CByte(192))
        Button_Next.Location = New Point(183, 444)
        Button_Next.Name = "Button_Next"
        Button_Next.Size = New Size(94, 34)
        Button_Next.TabIndex = 0
        Button_Next.Text = "始める"
        Button_Next.UseVisualStyleBackColor = False
        ' 
        ' Button_Quit
        ' 
        Button_Quit.BackColor = Color.FromArgb(CByte(255), CByte(204), CByte(255))
        Button_Quit.Location = New Point(343, 445)
        Button_Quit.Name = "Button_Quit"
        Button_Quit.Size = New Size(99, 33)
        Button_Quit.TabIndex = 1
        Button_Quit.Text = "終了"
        Button_Quit.UseVisualStyleBackColor = False
        ' 
        ' Label1
        ' 
        Label1.Location = New Point(74, 113)
        Label1.Name = "Label1"
        Label1.Size = New Size(488, 327)
        Label1.TabIndex = 2
        Label1.Text = resources.GetString("Label1.Text")
        ' 
        ' PictureBox01
        ' 
        PictureBox01.Image = My.Resources.Resources.hajimeni02
        PictureBox01.Location = New Point(183, 12)
        PictureBox01.Name = "PictureBox01"
        PictureBox01.Size = New Size(259, 76)
        PictureBox01.SizeMode = PictureBoxSizeMode.Zoom
        PictureBox01.TabIndex = 3
        PictureBox01.TabStop = False
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(6F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        BackgroundImageLayout = ImageLayout.Stretch
        ClientSize = New Size(622, 498)
        Controls.Add(PictureBox01)
        Controls.Add(Label1)
        Controls.Add(Button_Quit)
        Controls.Add(Button_Next)
        DoubleBuffered = True
        Name = "Form1"
        Text = "初めに"
        CType(PictureBox01, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents Button_Next As Button
    Friend WithEvents Button_Quit As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox01 As PictureBox
End Class
