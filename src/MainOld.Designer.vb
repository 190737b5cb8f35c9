<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainOld
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainOld))
        Me.TabControl_Form1 = New System.Windows.Forms.TabControl()
        Me.TabPage_Main = New System.Windows.Forms.TabPage()
        Me.Label_Sex = New System.Windows.Forms.Label()
        Me.Label_Mekata = New System.Windows.Forms.Label()
        Me.TextBox_Mekata = New System.Windows.Forms.TextBox()
        Me.Label_VC = New System.Windows.Forms.Label()
        Me.TextBox_VC = New System.Windows.Forms.TextBox()
        Me.Label_Setake = New System.Windows.Forms.Label()
        Me.TextBox_Setake = New System.Windows.Forms.TextBox()
        Me.Label_Age = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_Age = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button_Sex = New System.Windows.Forms.Button()
        Me.TabPage_Sansyou = New System.Windows.Forms.TabPage()
        Me.TextBox_Sansyou = New System.Windows.Forms.TextBox()
        Me.TabPage_Menseki = New System.Windows.Forms.TabPage()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TabPage_About = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage_Tojiru = New System.Windows.Forms.TabPage()
        Me.TabControl_Form1.SuspendLayout()
        Me.TabPage_Main.SuspendLayout()
        Me.TabPage_Sansyou.SuspendLayout()
        Me.TabPage_Menseki.SuspendLayout()
        Me.TabPage_About.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl_Form1
        '
        Me.TabControl_Form1.Controls.Add(Me.TabPage_Main)
        Me.TabControl_Form1.Controls.Add(Me.TabPage_Sansyou)
        Me.TabControl_Form1.Controls.Add(Me.TabPage_Menseki)
        Me.TabControl_Form1.Controls.Add(Me.TabPage_About)
        Me.TabControl_Form1.Controls.Add(Me.TabPage_Tojiru)
        Me.TabControl_Form1.Location = New System.Drawing.Point(10, 4)
        Me.TabControl_Form1.Name = "TabControl_Form1"
        Me.TabControl_Form1.SelectedIndex = 0
        Me.TabControl_Form1.Size = New System.Drawing.Size(739, 581)
        Me.TabControl_Form1.TabIndex = 1
        '
        'TabPage_Main
        '
        Me.TabPage_Main.Controls.Add(Me.Label_Sex)
        Me.TabPage_Main.Controls.Add(Me.Label_Mekata)
        Me.TabPage_Main.Controls.Add(Me.TextBox_Mekata)
        Me.TabPage_Main.Controls.Add(Me.Label_VC)
        Me.TabPage_Main.Controls.Add(Me.TextBox_VC)
        Me.TabPage_Main.Controls.Add(Me.Label_Setake)
        Me.TabPage_Main.Controls.Add(Me.TextBox_Setake)
        Me.TabPage_Main.Controls.Add(Me.Label_Age)
        Me.TabPage_Main.Controls.Add(Me.Label1)
        Me.TabPage_Main.Controls.Add(Me.TextBox_Age)
        Me.TabPage_Main.Controls.Add(Me.Button1)
        Me.TabPage_Main.Controls.Add(Me.Button_Sex)
        Me.TabPage_Main.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Main.Name = "TabPage_Main"
        Me.TabPage_Main.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Main.Size = New System.Drawing.Size(731, 545)
        Me.TabPage_Main.TabIndex = 0
        Me.TabPage_Main.Text = "Main"
        Me.TabPage_Main.UseVisualStyleBackColor = True
        '
        'Label_Sex
        '
        Me.Label_Sex.Location = New System.Drawing.Point(27, 56)
        Me.Label_Sex.Name = "Label_Sex"
        Me.Label_Sex.Size = New System.Drawing.Size(54, 24)
        Me.Label_Sex.TabIndex = 11
        Me.Label_Sex.Text = "性別"
        Me.Label_Sex.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Mekata
        '
        Me.Label_Mekata.Location = New System.Drawing.Point(38, 283)
        Me.Label_Mekata.Name = "Label_Mekata"
        Me.Label_Mekata.Size = New System.Drawing.Size(54, 24)
        Me.Label_Mekata.TabIndex = 10
        Me.Label_Mekata.Text = "体重(kg)"
        Me.Label_Mekata.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Mekata
        '
        Me.TextBox_Mekata.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Mekata.Location = New System.Drawing.Point(108, 276)
        Me.TextBox_Mekata.Multiline = True
        Me.TextBox_Mekata.Name = "TextBox_Mekata"
        Me.TextBox_Mekata.Size = New System.Drawing.Size(74, 31)
        Me.TextBox_Mekata.TabIndex = 9
        Me.TextBox_Mekata.Text = "＊＊＊"
        Me.TextBox_Mekata.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_VC
        '
        Me.Label_VC.Location = New System.Drawing.Point(38, 346)
        Me.Label_VC.Name = "Label_VC"
        Me.Label_VC.Size = New System.Drawing.Size(54, 24)
        Me.Label_VC.TabIndex = 8
        Me.Label_VC.Text = "VC(mL)"
        Me.Label_VC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_VC
        '
        Me.TextBox_VC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_VC.Location = New System.Drawing.Point(108, 339)
        Me.TextBox_VC.Multiline = True
        Me.TextBox_VC.Name = "TextBox_VC"
        Me.TextBox_VC.Size = New System.Drawing.Size(74, 31)
        Me.TextBox_VC.TabIndex = 7
        Me.TextBox_VC.Text = "＊＊＊"
        Me.TextBox_VC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Setake
        '
        Me.Label_Setake.Location = New System.Drawing.Point(38, 236)
        Me.Label_Setake.Name = "Label_Setake"
        Me.Label_Setake.Size = New System.Drawing.Size(54, 24)
        Me.Label_Setake.TabIndex = 6
        Me.Label_Setake.Text = "身長(cm)"
        Me.Label_Setake.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Setake
        '
        Me.TextBox_Setake.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Setake.Location = New System.Drawing.Point(108, 229)
        Me.TextBox_Setake.Multiline = True
        Me.TextBox_Setake.Name = "TextBox_Setake"
        Me.TextBox_Setake.Size = New System.Drawing.Size(74, 31)
        Me.TextBox_Setake.TabIndex = 5
        Me.TextBox_Setake.Text = "＊＊＊"
        Me.TextBox_Setake.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Age
        '
        Me.Label_Age.Location = New System.Drawing.Point(27, 178)
        Me.Label_Age.Name = "Label_Age"
        Me.Label_Age.Size = New System.Drawing.Size(54, 24)
        Me.Label_Age.TabIndex = 4
        Me.Label_Age.Text = "年齢"
        Me.Label_Age.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(27, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Button1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Age
        '
        Me.TextBox_Age.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Age.Location = New System.Drawing.Point(97, 171)
        Me.TextBox_Age.Margin = New System.Windows.Forms.Padding(3, 20, 3, 10)
        Me.TextBox_Age.Multiline = True
        Me.TextBox_Age.Name = "TextBox_Age"
        Me.TextBox_Age.Size = New System.Drawing.Size(74, 31)
        Me.TextBox_Age.TabIndex = 2
        Me.TextBox_Age.Text = "＊＊＊"
        Me.TextBox_Age.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(98, 111)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(71, 33)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button_Sex
        '
        Me.Button_Sex.Location = New System.Drawing.Point(97, 47)
        Me.Button_Sex.Name = "Button_Sex"
        Me.Button_Sex.Size = New System.Drawing.Size(67, 33)
        Me.Button_Sex.TabIndex = 0
        Me.Button_Sex.Text = "性別"
        Me.Button_Sex.UseVisualStyleBackColor = True
        '
        'TabPage_Sansyou
        '
        Me.TabPage_Sansyou.Controls.Add(Me.TextBox_Sansyou)
        Me.TabPage_Sansyou.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Sansyou.Name = "TabPage_Sansyou"
        Me.TabPage_Sansyou.Size = New System.Drawing.Size(731, 545)
        Me.TabPage_Sansyou.TabIndex = 4
        Me.TabPage_Sansyou.Text = "参照"
        Me.TabPage_Sansyou.UseVisualStyleBackColor = True
        '
        'TextBox_Sansyou
        '
        Me.TextBox_Sansyou.Location = New System.Drawing.Point(32, 47)
        Me.TextBox_Sansyou.Multiline = True
        Me.TextBox_Sansyou.Name = "TextBox_Sansyou"
        Me.TextBox_Sansyou.Size = New System.Drawing.Size(683, 464)
        Me.TextBox_Sansyou.TabIndex = 1
        Me.TextBox_Sansyou.Text = resources.GetString("TextBox_Sansyou.Text")
        '
        'TabPage_Menseki
        '
        Me.TabPage_Menseki.Controls.Add(Me.TextBox2)
        Me.TabPage_Menseki.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Menseki.Name = "TabPage_Menseki"
        Me.TabPage_Menseki.Size = New System.Drawing.Size(731, 545)
        Me.TabPage_Menseki.TabIndex = 3
        Me.TabPage_Menseki.Text = "免責"
        Me.TabPage_Menseki.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(67, 48)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(549, 245)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        '
        'TabPage_About
        '
        Me.TabPage_About.Controls.Add(Me.TextBox1)
        Me.TabPage_About.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_About.Name = "TabPage_About"
        Me.TabPage_About.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_About.Size = New System.Drawing.Size(731, 545)
        Me.TabPage_About.TabIndex = 1
        Me.TabPage_About.Text = "About"
        Me.TabPage_About.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(35, 6)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(643, 498)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'TabPage_Tojiru
        '
        Me.TabPage_Tojiru.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Tojiru.Name = "TabPage_Tojiru"
        Me.TabPage_Tojiru.Size = New System.Drawing.Size(731, 555)
        Me.TabPage_Tojiru.TabIndex = 2
        Me.TabPage_Tojiru.Text = "閉じる"
        Me.TabPage_Tojiru.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(759, 598)
        Me.Controls.Add(Me.TabControl_Form1)
        Me.Name = "MainForm"
        Me.Text = "MainForm"
        Me.TabControl_Form1.ResumeLayout(False)
        Me.TabPage_Main.ResumeLayout(False)
        Me.TabPage_Main.PerformLayout()
        Me.TabPage_Sansyou.ResumeLayout(False)
        Me.TabPage_Sansyou.PerformLayout()
        Me.TabPage_Menseki.ResumeLayout(False)
        Me.TabPage_Menseki.PerformLayout()
        Me.TabPage_About.ResumeLayout(False)
        Me.TabPage_About.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl_Form1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_Main As System.Windows.Forms.TabPage
    Friend WithEvents Label_Sex As System.Windows.Forms.Label
    Friend WithEvents Label_Mekata As System.Windows.Forms.Label
    Friend WithEvents TextBox_Mekata As System.Windows.Forms.TextBox
    Friend WithEvents Label_VC As System.Windows.Forms.Label
    Friend WithEvents TextBox_VC As System.Windows.Forms.TextBox
    Friend WithEvents Label_Setake As System.Windows.Forms.Label
    Friend WithEvents TextBox_Setake As System.Windows.Forms.TextBox
    Friend WithEvents Label_Age As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Age As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button_Sex As System.Windows.Forms.Button
    Friend WithEvents TabPage_Sansyou As System.Windows.Forms.TabPage
    Friend WithEvents TextBox_Sansyou As System.Windows.Forms.TextBox
    Friend WithEvents TabPage_Menseki As System.Windows.Forms.TabPage
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage_About As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage_Tojiru As System.Windows.Forms.TabPage
End Class
