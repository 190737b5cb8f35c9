Partial Class Form1_Old
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで生成されたコード"

    ''' <summary>
    ''' デザイナー サポートに必要なメソッドです。このメソッドの内容を
    ''' コード エディターで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Form1_Old))
        TabControl_Form1 = New TabControl()
        TabPage_Main = New TabPage()
        Button__Age_Calc = New Button()
        Label_DuBios2 = New Label()
        Label_eGFRcys_K2 = New Label()
        Label_eGFRcys_H2 = New Label()
        Label_Yasuda2 = New Label()
        Label_eCCr_K2 = New Label()
        Label_eCCr_H2 = New Label()
        Label_eGFR_K2 = New Label()
        Label_eGFR_H2 = New Label()
        Label_DuBios3 = New Label()
        Label_DuBios1 = New Label()
        Label_eGFRcys_K3 = New Label()
        Label_eGFRcys_K1 = New Label()
        Label_eGFRcys_H3 = New Label()
        Label_eGFRcys_H1 = New Label()
        Label_Yasuda3 = New Label()
        Label_Yasuda1 = New Label()
        Label_eCCr_K3 = New Label()
        Label_eCCr_K1 = New Label()
        Label_eCCr_H3 = New Label()
        Label_eCCr_H1 = New Label()
        Label_eGFR_K3 = New Label()
        Label_eGFR_K1 = New Label()
        Label_eGFR_H3 = New Label()
        Label_eGFR_H1 = New Label()
        Button_Clear = New Button()
        Label_sCys3 = New Label()
        Label__sCCr3 = New Label()
        Label__sCys1 = New Label()
        TextBox_sCys2_Calc = New TextBox()
        Label__sCCr1 = New Label()
        TextBox_sCCr2_Calc = New TextBox()
        Label_Sex = New Label()
        Label_Mekata = New Label()
        TextBox_Mekata_Calc = New TextBox()
        Label_Setake = New Label()
        TextBox_Setake_Calc = New TextBox()
        Label_Age = New Label()
        TextBox_Age_Calc = New TextBox()
        Button_Sex_Calc = New Button()
        TabPage_BSA = New TabPage()
        Label_Mosteller3 = New Label()
        Label_Coment_BSA = New Label()
        Label_Schlich11 = New Label()
        Label_Schlich22_BSA = New Label()
        Label_Schlich23 = New Label()
        Label_Schlich12_BSA = New Label()
        Label_Schlich13 = New Label()
        Label_Mosteller2_BSA = New Label()
        Label_Mosteller1 = New Label()
        Label_Kurazumi32_BSA = New Label()
        Label_Kurazumi33_BSA = New Label()
        Label_Kurazumi22_BSA = New Label()
        Label_Kurazumi23_BSA = New Label()
        Label_Kurazumi12_BSA = New Label()
        Label_Kurazumi13_BSA = New Label()
        Label_Kurazumi11_BSA = New Label()
        Label_Fujimoto32_BSA = New Label()
        Label_Fujimoto33_BSA = New Label()
        Label_Fujimoto22_BSA = New Label()
        Label_Fujimoto23_BSA = New Label()
        Label_Fujimoto12_BSA = New Label()
        Label_Fujimoto13_BSA = New Label()
        Label_Fujimoto11_BSA = New Label()
        Label_Takahira22_BSA = New Label()
        Label_Takahira23_BSA = New Label()
        Label_Takahira12_BSA = New Label()
        Label_Takahira13_BSA = New Label()
        Label_Takahira11_BSA = New Label()
        Label_DuBios2_BSA = New Label()
        Label_DuBios1_BSA = New Label()
        Button_clear_BSA = New Button()
        Label_Mekata_BSA = New Label()
        TextBox_Mekata_BSA = New TextBox()
        Label_Setake_BSA = New Label()
        TextBox_Setake_BSA = New TextBox()
        TabPage_Sansyou = New TabPage()
        Label_Sansyou03 = New Label()
        TextBox2_Sansyou = New TextBox()
        Label_Sansyou02 = New Label()
        Label_Sansyou01 = New Label()
        TabPage_Menseki = New TabPage()
        TextBox2 = New TextBox()
        TabPage_About = New TabPage()
        Label_Box = New Label()
        TextBox1_About = New TextBox()
        TabPage_Tojiru = New TabPage()
        TabControl_Form1.SuspendLayout()
        TabPage_Main.SuspendLayout()
        TabPage_BSA.SuspendLayout()
        TabPage_Sansyou.SuspendLayout()
        TabPage_Menseki.SuspendLayout()
        TabPage_About.SuspendLayout()
        SuspendLayout()
        ' 
        ' TabControl_Form1
        ' 
        TabControl_Form1.Controls.Add(TabPage_Main)
        TabControl_Form1.Controls.Add(TabPage_BSA)
        TabControl_Form1.Controls.Add(TabPage_Sansyou)
        TabControl_Form1.Controls.Add(TabPage_Menseki)
        TabControl_Form1.Controls.Add(TabPage_About)
        TabControl_Form1.Controls.Add(TabPage_Tojiru)
        TabControl_Form1.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        TabControl_Form1.Location = New Point(-4, 1)
        TabControl_Form1.Multiline = True
        TabControl_Form1.Name = "TabControl_Form1"
        TabControl_Form1.SelectedIndex = 0
        TabControl_Form1.Size = New Size(640, 728)
        TabControl_Form1.TabIndex = 0
        ' 
        ' TabPage_Main
        ' 
        TabPage_Main.AutoScroll = True
        TabPage_Main.Controls.Add(Button__Age_Calc)
        TabPage_Main.Controls.Add(Label_DuBios2)
        TabPage_Main.Controls.Add(Label_eGFRcys_K2)
        TabPage_Main.Controls.Add(Label_eGFRcys_H2)
        TabPage_Main.Controls.Add(Label_Yasuda2)
        TabPage_Main.Controls.Add(Label_eCCr_K2)
        TabPage_Main.Controls.Add(Label_eCCr_H2)
        TabPage_Main.Controls.Add(Label_eGFR_K2)
        TabPage_Main.Controls.Add(Label_eGFR_H2)
        TabPage_Main.Controls.Add(Label_DuBios3)
        TabPage_Main.Controls.Add(Label_DuBios1)
        TabPage_Main.Controls.Add(Label_eGFRcys_K3)
        TabPage_Main.Controls.Add(Label_eGFRcys_K1)
        TabPage_Main.Controls.Add(Label_eGFRcys_H3)
        TabPage_Main.Controls.Add(Label_eGFRcys_H1)
        TabPage_Main.Controls.Add(Label_Yasuda3)
        TabPage_Main.Controls.Add(Label_Yasuda1)
        TabPage_Main.Controls.Add(Label_eCCr_K3)
        TabPage_Main.Controls.Add(Label_eCCr_K1)
        TabPage_Main.Controls.Add(Label_eCCr_H3)
        TabPage_Main.Controls.Add(Label_eCCr_H1)
        TabPage_Main.Controls.Add(Label_eGFR_K3)
        TabPage_Main.Controls.Add(Label_eGFR_K1)
        TabPage_Main.Controls.Add(Label_eGFR_H3)
        TabPage_Main.Controls.Add(Label_eGFR_H1)
        TabPage_Main.Controls.Add(Button_Clear)
        TabPage_Main.Controls.Add(Label_sCys3)
        TabPage_Main.Controls.Add(Label__sCCr3)
        TabPage_Main.Controls.Add(Label__sCys1)
        TabPage_Main.Controls.Add(TextBox_sCys2_Calc)
        TabPage_Main.Controls.Add(Label__sCCr1)
        TabPage_Main.Controls.Add(TextBox_sCCr2_Calc)
        TabPage_Main.Controls.Add(Label_Sex)
        TabPage_Main.Controls.Add(Label_Mekata)
        TabPage_Main.Controls.Add(TextBox_Mekata_Calc)
        TabPage_Main.Controls.Add(Label_Setake)
        TabPage_Main.Controls.Add(TextBox_Setake_Calc)
        TabPage_Main.Controls.Add(Label_Age)
        TabPage_Main.Controls.Add(TextBox_Age_Calc)
        TabPage_Main.Controls.Add(Button_Sex_Calc)
        TabPage_Main.ImeMode = ImeMode.Disable
        TabPage_Main.Location = New Point(4, 25)
        TabPage_Main.Name = "TabPage_Main"
        TabPage_Main.Padding = New Padding(3)
        TabPage_Main.Size = New Size(632, 699)
        TabPage_Main.TabIndex = 0
        TabPage_Main.Text = "eGFR・eCCrの計算"
        TabPage_Main.UseVisualStyleBackColor = True
        ' 
        ' Button__Age_Calc
        ' 
        Button__Age_Calc.BackColor = Color.LightYellow
        Button__Age_Calc.Cursor = Cursors.Hand
        Button__Age_Calc.Location = New Point(439, 100)
        Button__Age_Calc.Name = "Button__Age_Calc"
        Button__Age_Calc.Size = New Size(74, 30)
        Button__Age_Calc.TabIndex = 51
        Button__Age_Calc.Text = "＊＊"
        Button__Age_Calc.UseVisualStyleBackColor = False
        ' 
        ' Label_DuBios2
        ' 
        Label_DuBios2.BackColor = Color.White
        Label_DuBios2.BorderStyle = BorderStyle.FixedSingle
        Label_DuBios2.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_DuBios2.Location = New Point(246, 642)
        Label_DuBios2.Name = "Label_DuBios2"
        Label_DuBios2.Size = New Size(80, 30)
        Label_DuBios2.TabIndex = 50
        Label_DuBios2.Text = "*.**"
        Label_DuBios2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_eGFRcys_K2
        ' 
        Label_eGFRcys_K2.BackColor = Color.White
        Label_eGFRcys_K2.BorderStyle = BorderStyle.FixedSingle
        Label_eGFRcys_K2.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eGFRcys_K2.Location = New Point(246, 571)
        Label_eGFRcys_K2.Name = "Label_eGFRcys_K2"
        Label_eGFRcys_K2.Size = New Size(80, 30)
        Label_eGFRcys_K2.TabIndex = 49
        Label_eGFRcys_K2.Text = "**.**"
        Label_eGFRcys_K2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_eGFRcys_H2
        ' 
        Label_eGFRcys_H2.BackColor = Color.White
        Label_eGFRcys_H2.BorderStyle = BorderStyle.FixedSingle
        Label_eGFRcys_H2.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eGFRcys_H2.Location = New Point(246, 521)
        Label_eGFRcys_H2.Name = "Label_eGFRcys_H2"
        Label_eGFRcys_H2.Size = New Size(80, 30)
        Label_eGFRcys_H2.TabIndex = 48
        Label_eGFRcys_H2.Text = "**.**"
        Label_eGFRcys_H2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_Yasuda2
        ' 
        Label_Yasuda2.BackColor = Color.White
        Label_Yasuda2.BorderStyle = BorderStyle.FixedSingle
        Label_Yasuda2.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Yasuda2.Location = New Point(246, 440)
        Label_Yasuda2.Name = "Label_Yasuda2"
        Label_Yasuda2.Size = New Size(80, 30)
        Label_Yasuda2.TabIndex = 47
        Label_Yasuda2.Text = "**.**"
        Label_Yasuda2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_eCCr_K2
        ' 
        Label_eCCr_K2.BackColor = Color.White
        Label_eCCr_K2.BorderStyle = BorderStyle.FixedSingle
        Label_eCCr_K2.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eCCr_K2.Location = New Point(247, 330)
        Label_eCCr_K2.Name = "Label_eCCr_K2"
        Label_eCCr_K2.Size = New Size(80, 30)
        Label_eCCr_K2.TabIndex = 46
        Label_eCCr_K2.Text = "**.**"
        Label_eCCr_K2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_eCCr_H2
        ' 
        Label_eCCr_H2.BackColor = Color.White
        Label_eCCr_H2.BorderStyle = BorderStyle.FixedSingle
        Label_eCCr_H2.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eCCr_H2.Location = New Point(246, 380)
        Label_eCCr_H2.Name = "Label_eCCr_H2"
        Label_eCCr_H2.Size = New Size(80, 30)
        Label_eCCr_H2.TabIndex = 45
        Label_eCCr_H2.Text = "**.**"
        Label_eCCr_H2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_eGFR_K2
        ' 
        Label_eGFR_K2.BackColor = Color.White
        Label_eGFR_K2.BorderStyle = BorderStyle.FixedSingle
        Label_eGFR_K2.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eGFR_K2.Location = New Point(246, 280)
        Label_eGFR_K2.Name = "Label_eGFR_K2"
        Label_eGFR_K2.Size = New Size(80, 30)
        Label_eGFR_K2.TabIndex = 44
        Label_eGFR_K2.Text = "**.**"
        Label_eGFR_K2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_eGFR_H2
        ' 
        Label_eGFR_H2.BackColor = Color.White
        Label_eGFR_H2.BorderStyle = BorderStyle.FixedSingle
        Label_eGFR_H2.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eGFR_H2.Location = New Point(246, 230)
        Label_eGFR_H2.Name = "Label_eGFR_H2"
        Label_eGFR_H2.Size = New Size(80, 30)
        Label_eGFR_H2.TabIndex = 43
        Label_eGFR_H2.Text = "**.**"
        Label_eGFR_H2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_DuBios3
        ' 
        Label_DuBios3.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_DuBios3.Location = New Point(338, 642)
        Label_DuBios3.Name = "Label_DuBios3"
        Label_DuBios3.Size = New Size(127, 31)
        Label_DuBios3.TabIndex = 42
        Label_DuBios3.Text = "(㎡)"
        Label_DuBios3.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_DuBios1
        ' 
        Label_DuBios1.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_DuBios1.ImageAlign = ContentAlignment.MiddleRight
        Label_DuBios1.Location = New Point(96, 642)
        Label_DuBios1.Name = "Label_DuBios1"
        Label_DuBios1.Size = New Size(145, 30)
        Label_DuBios1.TabIndex = 41
        Label_DuBios1.Text = "体表面積( DuBios )"
        Label_DuBios1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_eGFRcys_K3
        ' 
        Label_eGFRcys_K3.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eGFRcys_K3.Location = New Point(338, 570)
        Label_eGFRcys_K3.Name = "Label_eGFRcys_K3"
        Label_eGFRcys_K3.Size = New Size(127, 31)
        Label_eGFRcys_K3.TabIndex = 39
        Label_eGFRcys_K3.Text = "(mL/mini)"
        Label_eGFRcys_K3.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_eGFRcys_K1
        ' 
        Label_eGFRcys_K1.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eGFRcys_K1.ImageAlign = ContentAlignment.MiddleRight
        Label_eGFRcys_K1.Location = New Point(74, 570)
        Label_eGFRcys_K1.Name = "Label_eGFRcys_K1"
        Label_eGFRcys_K1.Size = New Size(167, 30)
        Label_eGFRcys_K1.TabIndex = 38
        Label_eGFRcys_K1.Text = "体表面積未補正eGFRcys  (個別化eGFRcys)"
        Label_eGFRcys_K1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_eGFRcys_H3
        ' 
        Label_eGFRcys_H3.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eGFRcys_H3.Location = New Point(338, 520)
        Label_eGFRcys_H3.Name = "Label_eGFRcys_H3"
        Label_eGFRcys_H3.Size = New Size(127, 31)
        Label_eGFRcys_H3.TabIndex = 36
        Label_eGFRcys_H3.Text = "(mL/mini/1.73㎡)"
        Label_eGFRcys_H3.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_eGFRcys_H1
        ' 
        Label_eGFRcys_H1.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eGFRcys_H1.ImageAlign = ContentAlignment.MiddleRight
        Label_eGFRcys_H1.Location = New Point(56, 520)
        Label_eGFRcys_H1.Name = "Label_eGFRcys_H1"
        Label_eGFRcys_H1.Size = New Size(185, 30)
        Label_eGFRcys_H1.TabIndex = 35
        Label_eGFRcys_H1.Text = "eGFRcys（標準化eGFRcys）"
        Label_eGFRcys_H1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_Yasuda3
        ' 
        Label_Yasuda3.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Yasuda3.Location = New Point(338, 440)
        Label_Yasuda3.Name = "Label_Yasuda3"
        Label_Yasuda3.Size = New Size(127, 31)
        Label_Yasuda3.TabIndex = 33
        Label_Yasuda3.Text = "(mL/mini)"
        Label_Yasuda3.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_Yasuda1
        ' 
        Label_Yasuda1.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Yasuda1.ImageAlign = ContentAlignment.MiddleRight
        Label_Yasuda1.Location = New Point(120, 440)
        Label_Yasuda1.Name = "Label_Yasuda1"
        Label_Yasuda1.Size = New Size(121, 30)
        Label_Yasuda1.TabIndex = 32
        Label_Yasuda1.Text = "安田式"
        Label_Yasuda1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_eCCr_K3
        ' 
        Label_eCCr_K3.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eCCr_K3.Location = New Point(338, 327)
        Label_eCCr_K3.Name = "Label_eCCr_K3"
        Label_eCCr_K3.Size = New Size(127, 31)
        Label_eCCr_K3.TabIndex = 30
        Label_eCCr_K3.Text = "(mL/mini)"
        Label_eCCr_K3.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_eCCr_K1
        ' 
        Label_eCCr_K1.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eCCr_K1.ImageAlign = ContentAlignment.MiddleRight
        Label_eCCr_K1.Location = New Point(63, 327)
        Label_eCCr_K1.Name = "Label_eCCr_K1"
        Label_eCCr_K1.Size = New Size(178, 30)
        Label_eCCr_K1.TabIndex = 29
        Label_eCCr_K1.Text = "eCCr（個別化eCCr）"
        Label_eCCr_K1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_eCCr_H3
        ' 
        Label_eCCr_H3.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eCCr_H3.Location = New Point(337, 380)
        Label_eCCr_H3.Name = "Label_eCCr_H3"
        Label_eCCr_H3.Size = New Size(127, 31)
        Label_eCCr_H3.TabIndex = 27
        Label_eCCr_H3.Text = "(mL/mini/1.73㎡)"
        Label_eCCr_H3.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_eCCr_H1
        ' 
        Label_eCCr_H1.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eCCr_H1.ImageAlign = ContentAlignment.MiddleRight
        Label_eCCr_H1.Location = New Point(106, 380)
        Label_eCCr_H1.Name = "Label_eCCr_H1"
        Label_eCCr_H1.Size = New Size(134, 30)
        Label_eCCr_H1.TabIndex = 26
        Label_eCCr_H1.Text = "体表面積補正eCCr  (標準化eCCr)"
        Label_eCCr_H1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_eGFR_K3
        ' 
        Label_eGFR_K3.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eGFR_K3.Location = New Point(338, 280)
        Label_eGFR_K3.Name = "Label_eGFR_K3"
        Label_eGFR_K3.Size = New Size(127, 31)
        Label_eGFR_K3.TabIndex = 24
        Label_eGFR_K3.Text = "(mL/mini)"
        Label_eGFR_K3.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_eGFR_K1
        ' 
        Label_eGFR_K1.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eGFR_K1.ImageAlign = ContentAlignment.MiddleRight
        Label_eGFR_K1.Location = New Point(82, 280)
        Label_eGFR_K1.Name = "Label_eGFR_K1"
        Label_eGFR_K1.Size = New Size(159, 30)
        Label_eGFR_K1.TabIndex = 23
        Label_eGFR_K1.Text = "体表面積未補正eGFRcr（ 個別化eGFR）"
        Label_eGFR_K1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_eGFR_H3
        ' 
        Label_eGFR_H3.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eGFR_H3.Location = New Point(338, 230)
        Label_eGFR_H3.Name = "Label_eGFR_H3"
        Label_eGFR_H3.Size = New Size(127, 31)
        Label_eGFR_H3.TabIndex = 21
        Label_eGFR_H3.Text = "(mL/mini/1.73㎡)"
        Label_eGFR_H3.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_eGFR_H1
        ' 
        Label_eGFR_H1.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_eGFR_H1.ImageAlign = ContentAlignment.TopRight
        Label_eGFR_H1.Location = New Point(63, 230)
        Label_eGFR_H1.Name = "Label_eGFR_H1"
        Label_eGFR_H1.Size = New Size(178, 31)
        Label_eGFR_H1.TabIndex = 20
        Label_eGFR_H1.Text = "eGFRcr（標準化eGFR）"
        Label_eGFR_H1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Button_Clear
        ' 
        Button_Clear.Cursor = Cursors.Hand
        Button_Clear.Font = New Font("ＭＳ Ｐゴシック", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_Clear.Location = New Point(12, 6)
        Button_Clear.Name = "Button_Clear"
        Button_Clear.Size = New Size(43, 21)
        Button_Clear.TabIndex = 18
        Button_Clear.Text = "Clear"
        Button_Clear.UseVisualStyleBackColor = True
        ' 
        ' Label_sCys3
        ' 
        Label_sCys3.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_sCys3.Location = New Point(338, 150)
        Label_sCys3.Name = "Label_sCys3"
        Label_sCys3.Size = New Size(60, 31)
        Label_sCys3.TabIndex = 17
        Label_sCys3.Text = "(mg/L)"
        Label_sCys3.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label__sCCr3
        ' 
        Label__sCCr3.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label__sCCr3.Location = New Point(338, 102)
        Label__sCCr3.Name = "Label__sCCr3"
        Label__sCCr3.Size = New Size(60, 31)
        Label__sCCr3.TabIndex = 16
        Label__sCCr3.Text = "(mg/dL)"
        Label__sCCr3.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label__sCys1
        ' 
        Label__sCys1.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label__sCys1.ImageAlign = ContentAlignment.TopRight
        Label__sCys1.Location = New Point(96, 150)
        Label__sCys1.Name = "Label__sCys1"
        Label__sCys1.Size = New Size(145, 31)
        Label__sCys1.TabIndex = 15
        Label__sCys1.Text = "血性シスタチン(S-CysC)"
        Label__sCys1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' TextBox_sCys2_Calc
        ' 
        TextBox_sCys2_Calc.BackColor = Color.LightYellow
        TextBox_sCys2_Calc.BorderStyle = BorderStyle.FixedSingle
        TextBox_sCys2_Calc.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        TextBox_sCys2_Calc.ImeMode = ImeMode.Disable
        TextBox_sCys2_Calc.Location = New Point(247, 150)
        TextBox_sCys2_Calc.Margin = New Padding(3, 20, 3, 10)
        TextBox_sCys2_Calc.Multiline = True
        TextBox_sCys2_Calc.Name = "TextBox_sCys2_Calc"
        TextBox_sCys2_Calc.Size = New Size(80, 31)
        TextBox_sCys2_Calc.TabIndex = 14
        TextBox_sCys2_Calc.Text = "＊．＊＊"
        TextBox_sCys2_Calc.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label__sCCr1
        ' 
        Label__sCCr1.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label__sCCr1.ImageAlign = ContentAlignment.TopRight
        Label__sCCr1.Location = New Point(96, 102)
        Label__sCCr1.Name = "Label__sCCr1"
        Label__sCCr1.Size = New Size(144, 31)
        Label__sCCr1.TabIndex = 13
        Label__sCCr1.Text = "血性クレアチニン(S-Cr)"
        Label__sCCr1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' TextBox_sCCr2_Calc
        ' 
        TextBox_sCCr2_Calc.BackColor = Color.LightYellow
        TextBox_sCCr2_Calc.BorderStyle = BorderStyle.FixedSingle
        TextBox_sCCr2_Calc.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        TextBox_sCCr2_Calc.ImeMode = ImeMode.Disable
        TextBox_sCCr2_Calc.Location = New Point(246, 100)
        TextBox_sCCr2_Calc.Margin = New Padding(3, 20, 3, 10)
        TextBox_sCCr2_Calc.Multiline = True
        TextBox_sCCr2_Calc.Name = "TextBox_sCCr2_Calc"
        TextBox_sCCr2_Calc.Size = New Size(81, 31)
        TextBox_sCCr2_Calc.TabIndex = 12
        TextBox_sCCr2_Calc.Text = "＊．＊＊"
        TextBox_sCCr2_Calc.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label_Sex
        ' 
        Label_Sex.Location = New Point(146, 21)
        Label_Sex.Name = "Label_Sex"
        Label_Sex.Size = New Size(54, 24)
        Label_Sex.TabIndex = 11
        Label_Sex.Text = "性別"
        Label_Sex.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_Mekata
        ' 
        Label_Mekata.Location = New Point(473, 21)
        Label_Mekata.Name = "Label_Mekata"
        Label_Mekata.Size = New Size(54, 24)
        Label_Mekata.TabIndex = 10
        Label_Mekata.Text = "体重(kg)"
        Label_Mekata.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' TextBox_Mekata_Calc
        ' 
        TextBox_Mekata_Calc.BackColor = Color.LightYellow
        TextBox_Mekata_Calc.BorderStyle = BorderStyle.FixedSingle
        TextBox_Mekata_Calc.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        TextBox_Mekata_Calc.Location = New Point(463, 48)
        TextBox_Mekata_Calc.Multiline = True
        TextBox_Mekata_Calc.Name = "TextBox_Mekata_Calc"
        TextBox_Mekata_Calc.Size = New Size(74, 31)
        TextBox_Mekata_Calc.TabIndex = 9
        TextBox_Mekata_Calc.Text = "＊＊"
        TextBox_Mekata_Calc.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label_Setake
        ' 
        Label_Setake.Location = New Point(370, 21)
        Label_Setake.Name = "Label_Setake"
        Label_Setake.Size = New Size(54, 24)
        Label_Setake.TabIndex = 6
        Label_Setake.Text = "身長(cm)"
        Label_Setake.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' TextBox_Setake_Calc
        ' 
        TextBox_Setake_Calc.BackColor = Color.LightYellow
        TextBox_Setake_Calc.BorderStyle = BorderStyle.FixedSingle
        TextBox_Setake_Calc.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        TextBox_Setake_Calc.ImeMode = ImeMode.Disable
        TextBox_Setake_Calc.Location = New Point(360, 48)
        TextBox_Setake_Calc.Multiline = True
        TextBox_Setake_Calc.Name = "TextBox_Setake_Calc"
        TextBox_Setake_Calc.Size = New Size(74, 31)
        TextBox_Setake_Calc.TabIndex = 5
        TextBox_Setake_Calc.Text = "＊＊＊"
        TextBox_Setake_Calc.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label_Age
        ' 
        Label_Age.Location = New Point(257, 21)
        Label_Age.Name = "Label_Age"
        Label_Age.Size = New Size(60, 24)
        Label_Age.TabIndex = 4
        Label_Age.Text = "年齢"
        Label_Age.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' TextBox_Age_Calc
        ' 
        TextBox_Age_Calc.BackColor = Color.LightYellow
        TextBox_Age_Calc.BorderStyle = BorderStyle.FixedSingle
        TextBox_Age_Calc.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        TextBox_Age_Calc.ImeMode = ImeMode.Disable
        TextBox_Age_Calc.Location = New Point(246, 48)
        TextBox_Age_Calc.Margin = New Padding(3, 20, 3, 10)
        TextBox_Age_Calc.Name = "TextBox_Age_Calc"
        TextBox_Age_Calc.Size = New Size(80, 23)
        TextBox_Age_Calc.TabIndex = 2
        TextBox_Age_Calc.Text = "＊＊"
        TextBox_Age_Calc.TextAlign = HorizontalAlignment.Center
        ' 
        ' Button_Sex_Calc
        ' 
        Button_Sex_Calc.Cursor = Cursors.Hand
        Button_Sex_Calc.Location = New Point(145, 48)
        Button_Sex_Calc.Name = "Button_Sex_Calc"
        Button_Sex_Calc.Size = New Size(67, 33)
        Button_Sex_Calc.TabIndex = 0
        Button_Sex_Calc.Text = "男性"
        Button_Sex_Calc.UseVisualStyleBackColor = True
        ' 
        ' TabPage_BSA
        ' 
        TabPage_BSA.BorderStyle = BorderStyle.FixedSingle
        TabPage_BSA.Controls.Add(Label_Mosteller3)
        TabPage_BSA.Controls.Add(Label_Coment_BSA)
        TabPage_BSA.Controls.Add(Label_Schlich11)
        TabPage_BSA.Controls.Add(Label_Schlich22_BSA)
        TabPage_BSA.Controls.Add(Label_Schlich23)
        TabPage_BSA.Controls.Add(Label_Schlich12_BSA)
        TabPage_BSA.Controls.Add(Label_Schlich13)
        TabPage_BSA.Controls.Add(Label_Mosteller2_BSA)
        TabPage_BSA.Controls.Add(Label_Mosteller1)
        TabPage_BSA.Controls.Add(Label_Kurazumi32_BSA)
        TabPage_BSA.Controls.Add(Label_Kurazumi33_BSA)
        TabPage_BSA.Controls.Add(Label_Kurazumi22_BSA)
        TabPage_BSA.Controls.Add(Label_Kurazumi23_BSA)
        TabPage_BSA.Controls.Add(Label_Kurazumi12_BSA)
        TabPage_BSA.Controls.Add(Label_Kurazumi13_BSA)
        TabPage_BSA.Controls.Add(Label_Kurazumi11_BSA)
        TabPage_BSA.Controls.Add(Label_Fujimoto32_BSA)
        TabPage_BSA.Controls.Add(Label_Fujimoto33_BSA)
        TabPage_BSA.Controls.Add(Label_Fujimoto22_BSA)
        TabPage_BSA.Controls.Add(Label_Fujimoto23_BSA)
        TabPage_BSA.Controls.Add(Label_Fujimoto12_BSA)
        TabPage_BSA.Controls.Add(Label_Fujimoto13_BSA)
        TabPage_BSA.Controls.Add(Label_Fujimoto11_BSA)
        TabPage_BSA.Controls.Add(Label_Takahira22_BSA)
        TabPage_BSA.Controls.Add(Label_Takahira23_BSA)
        TabPage_BSA.Controls.Add(Label_Takahira12_BSA)
        TabPage_BSA.Controls.Add(Label_Takahira13_BSA)
        TabPage_BSA.Controls.Add(Label_Takahira11_BSA)
        TabPage_BSA.Controls.Add(Label_DuBios2_BSA)
        TabPage_BSA.Controls.Add(Label_DuBios1_BSA)
        TabPage_BSA.Controls.Add(Button_clear_BSA)
        TabPage_BSA.Controls.Add(Label_Mekata_BSA)
        TabPage_BSA.Controls.Add(TextBox_Mekata_BSA)
        TabPage_BSA.Controls.Add(Label_Setake_BSA)
        TabPage_BSA.Controls.Add(TextBox_Setake_BSA)
        TabPage_BSA.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        TabPage_BSA.ImeMode = ImeMode.Disable
        TabPage_BSA.Location = New Point(4, 25)
        TabPage_BSA.Name = "TabPage_BSA"
        TabPage_BSA.Size = New Size(632, 699)
        TabPage_BSA.TabIndex = 5
        TabPage_BSA.Text = "体表面積"
        TabPage_BSA.UseVisualStyleBackColor = True
        ' 
        ' Label_Mosteller3
        ' 
        Label_Mosteller3.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Mosteller3.Location = New Point(335, 380)
        Label_Mosteller3.Name = "Label_Mosteller3"
        Label_Mosteller3.Size = New Size(160, 31)
        Label_Mosteller3.TabIndex = 88
        Label_Mosteller3.Text = "√身長ｘ体重/3600"
        Label_Mosteller3.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_Coment_BSA
        ' 
        Label_Coment_BSA.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Coment_BSA.Location = New Point(11, 663)
        Label_Coment_BSA.Name = "Label_Coment_BSA"
        Label_Coment_BSA.Size = New Size(280, 31)
        Label_Coment_BSA.TabIndex = 87
        Label_Coment_BSA.Text = "＊　計算式によらず単位は（㎡）です。　＊"
        Label_Coment_BSA.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_Schlich11
        ' 
        Label_Schlich11.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Schlich11.ImageAlign = ContentAlignment.MiddleRight
        Label_Schlich11.Location = New Point(93, 580)
        Label_Schlich11.Name = "Label_Schlich11"
        Label_Schlich11.Size = New Size(145, 30)
        Label_Schlich11.TabIndex = 86
        Label_Schlich11.Text = "Schlich" & vbCrLf & "(2010)"
        Label_Schlich11.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_Schlich22_BSA
        ' 
        Label_Schlich22_BSA.BackColor = Color.White
        Label_Schlich22_BSA.BorderStyle = BorderStyle.FixedSingle
        Label_Schlich22_BSA.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Schlich22_BSA.Location = New Point(244, 620)
        Label_Schlich22_BSA.Name = "Label_Schlich22_BSA"
        Label_Schlich22_BSA.Size = New Size(80, 30)
        Label_Schlich22_BSA.TabIndex = 85
        Label_Schlich22_BSA.Text = "*.*"
        Label_Schlich22_BSA.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_Schlich23
        ' 
        Label_Schlich23.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Schlich23.Location = New Point(329, 620)
        Label_Schlich23.Name = "Label_Schlich23"
        Label_Schlich23.Size = New Size(160, 31)
        Label_Schlich23.TabIndex = 84
        Label_Schlich23.Text = "男性"
        Label_Schlich23.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_Schlich12_BSA
        ' 
        Label_Schlich12_BSA.BackColor = Color.White
        Label_Schlich12_BSA.BorderStyle = BorderStyle.FixedSingle
        Label_Schlich12_BSA.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Schlich12_BSA.Location = New Point(243, 580)
        Label_Schlich12_BSA.Name = "Label_Schlich12_BSA"
        Label_Schlich12_BSA.Size = New Size(80, 30)
        Label_Schlich12_BSA.TabIndex = 82
        Label_Schlich12_BSA.Text = "*.*"
        Label_Schlich12_BSA.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_Schlich13
        ' 
        Label_Schlich13.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Schlich13.Location = New Point(329, 580)
        Label_Schlich13.Name = "Label_Schlich13"
        Label_Schlich13.Size = New Size(160, 30)
        Label_Schlich13.TabIndex = 81
        Label_Schlich13.Text = "女性"
        Label_Schlich13.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_Mosteller2_BSA
        ' 
        Label_Mosteller2_BSA.BackColor = Color.White
        Label_Mosteller2_BSA.BorderStyle = BorderStyle.FixedSingle
        Label_Mosteller2_BSA.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Mosteller2_BSA.Location = New Point(243, 380)
        Label_Mosteller2_BSA.Name = "Label_Mosteller2_BSA"
        Label_Mosteller2_BSA.Size = New Size(80, 30)
        Label_Mosteller2_BSA.TabIndex = 79
        Label_Mosteller2_BSA.Text = "*.*"
        Label_Mosteller2_BSA.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_Mosteller1
        ' 
        Label_Mosteller1.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Mosteller1.ImageAlign = ContentAlignment.MiddleRight
        Label_Mosteller1.Location = New Point(93, 383)
        Label_Mosteller1.Name = "Label_Mosteller1"
        Label_Mosteller1.Size = New Size(145, 30)
        Label_Mosteller1.TabIndex = 77
        Label_Mosteller1.Text = "Mosteller" & vbCrLf & "(1987)"
        Label_Mosteller1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_Kurazumi32_BSA
        ' 
        Label_Kurazumi32_BSA.BackColor = Color.White
        Label_Kurazumi32_BSA.BorderStyle = BorderStyle.FixedSingle
        Label_Kurazumi32_BSA.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Kurazumi32_BSA.Location = New Point(243, 520)
        Label_Kurazumi32_BSA.Name = "Label_Kurazumi32_BSA"
        Label_Kurazumi32_BSA.Size = New Size(80, 30)
        Label_Kurazumi32_BSA.TabIndex = 76
        Label_Kurazumi32_BSA.Text = "*.*"
        Label_Kurazumi32_BSA.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_Kurazumi33_BSA
        ' 
        Label_Kurazumi33_BSA.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Kurazumi33_BSA.Location = New Point(329, 520)
        Label_Kurazumi33_BSA.Name = "Label_Kurazumi33_BSA"
        Label_Kurazumi33_BSA.Size = New Size(160, 31)
        Label_Kurazumi33_BSA.TabIndex = 75
        Label_Kurazumi33_BSA.Text = "日本人青年女性式"
        Label_Kurazumi33_BSA.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_Kurazumi22_BSA
        ' 
        Label_Kurazumi22_BSA.BackColor = Color.White
        Label_Kurazumi22_BSA.BorderStyle = BorderStyle.FixedSingle
        Label_Kurazumi22_BSA.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Kurazumi22_BSA.Location = New Point(243, 480)
        Label_Kurazumi22_BSA.Name = "Label_Kurazumi22_BSA"
        Label_Kurazumi22_BSA.Size = New Size(80, 30)
        Label_Kurazumi22_BSA.TabIndex = 74
        Label_Kurazumi22_BSA.Text = "*.*"
        Label_Kurazumi22_BSA.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_Kurazumi23_BSA
        ' 
        Label_Kurazumi23_BSA.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Kurazumi23_BSA.Location = New Point(329, 480)
        Label_Kurazumi23_BSA.Name = "Label_Kurazumi23_BSA"
        Label_Kurazumi23_BSA.Size = New Size(160, 31)
        Label_Kurazumi23_BSA.TabIndex = 73
        Label_Kurazumi23_BSA.Text = "日本人青年男性式"
        Label_Kurazumi23_BSA.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_Kurazumi12_BSA
        ' 
        Label_Kurazumi12_BSA.BackColor = Color.White
        Label_Kurazumi12_BSA.BorderStyle = BorderStyle.FixedSingle
        Label_Kurazumi12_BSA.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Kurazumi12_BSA.Location = New Point(243, 440)
        Label_Kurazumi12_BSA.Name = "Label_Kurazumi12_BSA"
        Label_Kurazumi12_BSA.Size = New Size(80, 30)
        Label_Kurazumi12_BSA.TabIndex = 71
        Label_Kurazumi12_BSA.Text = "*.*"
        Label_Kurazumi12_BSA.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_Kurazumi13_BSA
        ' 
        Label_Kurazumi13_BSA.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Kurazumi13_BSA.Location = New Point(329, 440)
        Label_Kurazumi13_BSA.Name = "Label_Kurazumi13_BSA"
        Label_Kurazumi13_BSA.Size = New Size(160, 30)
        Label_Kurazumi13_BSA.TabIndex = 70
        Label_Kurazumi13_BSA.Text = "日本人青年男女式"
        Label_Kurazumi13_BSA.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_Kurazumi11_BSA
        ' 
        Label_Kurazumi11_BSA.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Kurazumi11_BSA.ImageAlign = ContentAlignment.MiddleRight
        Label_Kurazumi11_BSA.Location = New Point(93, 443)
        Label_Kurazumi11_BSA.Name = "Label_Kurazumi11_BSA"
        Label_Kurazumi11_BSA.Size = New Size(145, 30)
        Label_Kurazumi11_BSA.TabIndex = 69
        Label_Kurazumi11_BSA.Text = "蔵澄" & vbCrLf & "(2003)"
        Label_Kurazumi11_BSA.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_Fujimoto32_BSA
        ' 
        Label_Fujimoto32_BSA.BackColor = Color.White
        Label_Fujimoto32_BSA.BorderStyle = BorderStyle.FixedSingle
        Label_Fujimoto32_BSA.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Fujimoto32_BSA.Location = New Point(243, 320)
        Label_Fujimoto32_BSA.Name = "Label_Fujimoto32_BSA"
        Label_Fujimoto32_BSA.Size = New Size(80, 30)
        Label_Fujimoto32_BSA.TabIndex = 68
        Label_Fujimoto32_BSA.Text = "*.*"
        Label_Fujimoto32_BSA.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_Fujimoto33_BSA
        ' 
        Label_Fujimoto33_BSA.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Fujimoto33_BSA.Location = New Point(335, 320)
        Label_Fujimoto33_BSA.Name = "Label_Fujimoto33_BSA"
        Label_Fujimoto33_BSA.Size = New Size(160, 31)
        Label_Fujimoto33_BSA.TabIndex = 67
        Label_Fujimoto33_BSA.Text = "  6 歳以上：一般式"
        Label_Fujimoto33_BSA.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_Fujimoto22_BSA
        ' 
        Label_Fujimoto22_BSA.BackColor = Color.White
        Label_Fujimoto22_BSA.BorderStyle = BorderStyle.FixedSingle
        Label_Fujimoto22_BSA.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Fujimoto22_BSA.Location = New Point(243, 280)
        Label_Fujimoto22_BSA.Name = "Label_Fujimoto22_BSA"
        Label_Fujimoto22_BSA.Size = New Size(80, 30)
        Label_Fujimoto22_BSA.TabIndex = 65
        Label_Fujimoto22_BSA.Text = "*.*"
        Label_Fujimoto22_BSA.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_Fujimoto23_BSA
        ' 
        Label_Fujimoto23_BSA.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Fujimoto23_BSA.Location = New Point(335, 280)
        Label_Fujimoto23_BSA.Name = "Label_Fujimoto23_BSA"
        Label_Fujimoto23_BSA.Size = New Size(160, 31)
        Label_Fujimoto23_BSA.TabIndex = 64
        Label_Fujimoto23_BSA.Text = "1-5 歳代：幼児式"
        Label_Fujimoto23_BSA.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_Fujimoto12_BSA
        ' 
        Label_Fujimoto12_BSA.BackColor = Color.White
        Label_Fujimoto12_BSA.BorderStyle = BorderStyle.FixedSingle
        Label_Fujimoto12_BSA.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Fujimoto12_BSA.Location = New Point(243, 240)
        Label_Fujimoto12_BSA.Name = "Label_Fujimoto12_BSA"
        Label_Fujimoto12_BSA.Size = New Size(80, 30)
        Label_Fujimoto12_BSA.TabIndex = 62
        Label_Fujimoto12_BSA.Text = "*.*"
        Label_Fujimoto12_BSA.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_Fujimoto13_BSA
        ' 
        Label_Fujimoto13_BSA.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Fujimoto13_BSA.Location = New Point(335, 240)
        Label_Fujimoto13_BSA.Name = "Label_Fujimoto13_BSA"
        Label_Fujimoto13_BSA.Size = New Size(160, 31)
        Label_Fujimoto13_BSA.TabIndex = 61
        Label_Fujimoto13_BSA.Text = "  0 歳代：乳幼児式"
        Label_Fujimoto13_BSA.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_Fujimoto11_BSA
        ' 
        Label_Fujimoto11_BSA.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Fujimoto11_BSA.ImageAlign = ContentAlignment.MiddleRight
        Label_Fujimoto11_BSA.Location = New Point(93, 243)
        Label_Fujimoto11_BSA.Name = "Label_Fujimoto11_BSA"
        Label_Fujimoto11_BSA.Size = New Size(145, 30)
        Label_Fujimoto11_BSA.TabIndex = 60
        Label_Fujimoto11_BSA.Text = "藤本" & vbCrLf & "(1968)"
        Label_Fujimoto11_BSA.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_Takahira22_BSA
        ' 
        Label_Takahira22_BSA.BackColor = Color.White
        Label_Takahira22_BSA.BorderStyle = BorderStyle.FixedSingle
        Label_Takahira22_BSA.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Takahira22_BSA.Location = New Point(243, 190)
        Label_Takahira22_BSA.Name = "Label_Takahira22_BSA"
        Label_Takahira22_BSA.Size = New Size(80, 30)
        Label_Takahira22_BSA.TabIndex = 59
        Label_Takahira22_BSA.Text = "*.*"
        Label_Takahira22_BSA.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_Takahira23_BSA
        ' 
        Label_Takahira23_BSA.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Takahira23_BSA.Location = New Point(335, 190)
        Label_Takahira23_BSA.Name = "Label_Takahira23_BSA"
        Label_Takahira23_BSA.Size = New Size(160, 31)
        Label_Takahira23_BSA.TabIndex = 58
        Label_Takahira23_BSA.Text = "日本人體表面積(2)式"
        Label_Takahira23_BSA.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_Takahira12_BSA
        ' 
        Label_Takahira12_BSA.BackColor = Color.White
        Label_Takahira12_BSA.BorderStyle = BorderStyle.FixedSingle
        Label_Takahira12_BSA.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Takahira12_BSA.Location = New Point(243, 150)
        Label_Takahira12_BSA.Name = "Label_Takahira12_BSA"
        Label_Takahira12_BSA.Size = New Size(80, 30)
        Label_Takahira12_BSA.TabIndex = 56
        Label_Takahira12_BSA.Text = "*.*"
        Label_Takahira12_BSA.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_Takahira13_BSA
        ' 
        Label_Takahira13_BSA.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Takahira13_BSA.Location = New Point(335, 150)
        Label_Takahira13_BSA.Name = "Label_Takahira13_BSA"
        Label_Takahira13_BSA.Size = New Size(160, 31)
        Label_Takahira13_BSA.TabIndex = 55
        Label_Takahira13_BSA.Text = "日本人體表面積(１)式"
        Label_Takahira13_BSA.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_Takahira11_BSA
        ' 
        Label_Takahira11_BSA.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Takahira11_BSA.ImageAlign = ContentAlignment.MiddleRight
        Label_Takahira11_BSA.Location = New Point(93, 153)
        Label_Takahira11_BSA.Name = "Label_Takahira11_BSA"
        Label_Takahira11_BSA.Size = New Size(145, 30)
        Label_Takahira11_BSA.TabIndex = 54
        Label_Takahira11_BSA.Text = "高比良" & vbCrLf & "(1925)"
        Label_Takahira11_BSA.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_DuBios2_BSA
        ' 
        Label_DuBios2_BSA.BackColor = Color.White
        Label_DuBios2_BSA.BorderStyle = BorderStyle.FixedSingle
        Label_DuBios2_BSA.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_DuBios2_BSA.Location = New Point(243, 100)
        Label_DuBios2_BSA.Name = "Label_DuBios2_BSA"
        Label_DuBios2_BSA.Size = New Size(80, 30)
        Label_DuBios2_BSA.TabIndex = 53
        Label_DuBios2_BSA.Text = "*.*"
        Label_DuBios2_BSA.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_DuBios1_BSA
        ' 
        Label_DuBios1_BSA.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_DuBios1_BSA.ImageAlign = ContentAlignment.MiddleRight
        Label_DuBios1_BSA.Location = New Point(92, 103)
        Label_DuBios1_BSA.Name = "Label_DuBios1_BSA"
        Label_DuBios1_BSA.Size = New Size(145, 30)
        Label_DuBios1_BSA.TabIndex = 51
        Label_DuBios1_BSA.Text = "Du Bios" & vbCrLf & "(1916)"
        Label_DuBios1_BSA.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Button_clear_BSA
        ' 
        Button_clear_BSA.Cursor = Cursors.Hand
        Button_clear_BSA.Location = New Point(11, 13)
        Button_clear_BSA.Name = "Button_clear_BSA"
        Button_clear_BSA.Size = New Size(50, 25)
        Button_clear_BSA.TabIndex = 19
        Button_clear_BSA.Text = "Clear"
        Button_clear_BSA.UseVisualStyleBackColor = True
        ' 
        ' Label_Mekata_BSA
        ' 
        Label_Mekata_BSA.Location = New Point(291, 14)
        Label_Mekata_BSA.Name = "Label_Mekata_BSA"
        Label_Mekata_BSA.Size = New Size(74, 24)
        Label_Mekata_BSA.TabIndex = 17
        Label_Mekata_BSA.Text = "体重(kg)"
        Label_Mekata_BSA.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' TextBox_Mekata_BSA
        ' 
        TextBox_Mekata_BSA.BackColor = Color.LightYellow
        TextBox_Mekata_BSA.BorderStyle = BorderStyle.FixedSingle
        TextBox_Mekata_BSA.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        TextBox_Mekata_BSA.Location = New Point(291, 41)
        TextBox_Mekata_BSA.Multiline = True
        TextBox_Mekata_BSA.Name = "TextBox_Mekata_BSA"
        TextBox_Mekata_BSA.Size = New Size(74, 31)
        TextBox_Mekata_BSA.TabIndex = 16
        TextBox_Mekata_BSA.Text = "＊＊"
        TextBox_Mekata_BSA.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label_Setake_BSA
        ' 
        Label_Setake_BSA.Location = New Point(186, 14)
        Label_Setake_BSA.Name = "Label_Setake_BSA"
        Label_Setake_BSA.Size = New Size(74, 24)
        Label_Setake_BSA.TabIndex = 15
        Label_Setake_BSA.Text = "身長(cm)"
        Label_Setake_BSA.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' TextBox_Setake_BSA
        ' 
        TextBox_Setake_BSA.BackColor = Color.LightYellow
        TextBox_Setake_BSA.BorderStyle = BorderStyle.FixedSingle
        TextBox_Setake_BSA.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        TextBox_Setake_BSA.ImeMode = ImeMode.Disable
        TextBox_Setake_BSA.Location = New Point(186, 41)
        TextBox_Setake_BSA.Multiline = True
        TextBox_Setake_BSA.Name = "TextBox_Setake_BSA"
        TextBox_Setake_BSA.Size = New Size(74, 31)
        TextBox_Setake_BSA.TabIndex = 14
        TextBox_Setake_BSA.Text = "＊＊＊"
        TextBox_Setake_BSA.TextAlign = HorizontalAlignment.Center
        ' 
        ' TabPage_Sansyou
        ' 
        TabPage_Sansyou.AutoScroll = True
        TabPage_Sansyou.BackColor = Color.White
        TabPage_Sansyou.Controls.Add(Label_Sansyou03)
        TabPage_Sansyou.Controls.Add(TextBox2_Sansyou)
        TabPage_Sansyou.Controls.Add(Label_Sansyou02)
        TabPage_Sansyou.Controls.Add(Label_Sansyou01)
        TabPage_Sansyou.Location = New Point(4, 25)
        TabPage_Sansyou.Name = "TabPage_Sansyou"
        TabPage_Sansyou.Size = New Size(632, 699)
        TabPage_Sansyou.TabIndex = 4
        TabPage_Sansyou.Text = "参照"
        ' 
        ' Label_Sansyou03
        ' 
        Label_Sansyou03.BackColor = Color.White
        Label_Sansyou03.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Sansyou03.Location = New Point(46, 124)
        Label_Sansyou03.Name = "Label_Sansyou03"
        Label_Sansyou03.Size = New Size(546, 40)
        Label_Sansyou03.TabIndex = 5
        Label_Sansyou03.Text = "●クレアチニンクリアランスとは？ 計算式や基準値・eGFRとの違い：NursePlus" & vbCrLf & "  https://kango.mynavi.jp/contents/nurseplus/career_skillup/20241228-2175945/"
        Label_Sansyou03.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' TextBox2_Sansyou
        ' 
        TextBox2_Sansyou.BackColor = Color.White
        TextBox2_Sansyou.BorderStyle = BorderStyle.None
        TextBox2_Sansyou.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        TextBox2_Sansyou.Location = New Point(46, 181)
        TextBox2_Sansyou.Multiline = True
        TextBox2_Sansyou.Name = "TextBox2_Sansyou"
        TextBox2_Sansyou.Size = New Size(546, 484)
        TextBox2_Sansyou.TabIndex = 4
        TextBox2_Sansyou.Text = resources.GetString("TextBox2_Sansyou.Text")
        ' 
        ' Label_Sansyou02
        ' 
        Label_Sansyou02.BackColor = Color.White
        Label_Sansyou02.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Sansyou02.Location = New Point(46, 75)
        Label_Sansyou02.Name = "Label_Sansyou02"
        Label_Sansyou02.Size = New Size(546, 40)
        Label_Sansyou02.TabIndex = 3
        Label_Sansyou02.Text = "●体表面積、Ｃｃｒ計算：日本臨床腫瘍グループ" & vbCrLf & "    https://jcog.jp/doctor/tool/calc/" & vbCrLf
        Label_Sansyou02.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label_Sansyou01
        ' 
        Label_Sansyou01.BackColor = Color.White
        Label_Sansyou01.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Sansyou01.Location = New Point(46, 19)
        Label_Sansyou01.Name = "Label_Sansyou01"
        Label_Sansyou01.Size = New Size(546, 40)
        Label_Sansyou01.TabIndex = 2
        Label_Sansyou01.Text = "●薬物投与量設定に使用する腎機能推算式：日本腎臓病薬物療法学会" & vbCrLf & "   https://jsnp.org/egfr/"
        Label_Sansyou01.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' TabPage_Menseki
        ' 
        TabPage_Menseki.BackColor = Color.White
        TabPage_Menseki.Controls.Add(TextBox2)
        TabPage_Menseki.Location = New Point(4, 25)
        TabPage_Menseki.Name = "TabPage_Menseki"
        TabPage_Menseki.Size = New Size(632, 699)
        TabPage_Menseki.TabIndex = 3
        TabPage_Menseki.Text = "免責"
        ' 
        ' TextBox2
        ' 
        TextBox2.BorderStyle = BorderStyle.None
        TextBox2.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        TextBox2.Location = New Point(58, 48)
        TextBox2.Multiline = True
        TextBox2.Name = "TextBox2"
        TextBox2.Size = New Size(533, 245)
        TextBox2.TabIndex = 0
        TextBox2.Text = resources.GetString("TextBox2.Text")
        ' 
        ' TabPage_About
        ' 
        TabPage_About.BackColor = Color.White
        TabPage_About.Controls.Add(Label_Box)
        TabPage_About.Controls.Add(TextBox1_About)
        TabPage_About.Location = New Point(4, 25)
        TabPage_About.Name = "TabPage_About"
        TabPage_About.Padding = New Padding(3)
        TabPage_About.Size = New Size(632, 699)
        TabPage_About.TabIndex = 1
        TabPage_About.Text = "About"
        ' 
        ' Label_Box
        ' 
        Label_Box.Location = New Point(47, 289)
        Label_Box.Name = "Label_Box"
        Label_Box.Size = New Size(509, 84)
        Label_Box.TabIndex = 1
        Label_Box.Text = " ・SAMPLE LAB" & vbCrLf & "    https://www.sample-lab.example/" & vbCrLf & vbCrLf & "    -------------------------------------------------------------" & vbCrLf & vbCrLf
        ' 
        ' TextBox1_About
        ' 
        TextBox1_About.BackColor = Color.White
        TextBox1_About.BorderStyle = BorderStyle.None
        TextBox1_About.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        TextBox1_About.Location = New Point(47, 20)
        TextBox1_About.Multiline = True
        TextBox1_About.Name = "TextBox1_About"
        TextBox1_About.Size = New Size(545, 254)
        TextBox1_About.TabIndex = 0
        TextBox1_About.Text = "●クレアチニンクリアランス推算ツール" & vbCrLf & " ・RhCCr.exe" & vbCrLf & "  　ver. 1.2" & vbCrLf & vbCrLf & "●指導者" & vbCrLf & vbCrLf & " ・山田　一郎 （名誉教授）" & vbCrLf & vbCrLf & " ・鈴木　次郎" & vbCrLf & vbCrLf & " ・田中　花子" & vbCrLf & " " & vbCrLf & vbCrLf & "●注意" & vbCrLf & vbCrLf & " ・年齢、身長など勝手な入力制限があります。" & vbCrLf & vbCrLf & " ・画面解像度が 100% 以外では画面がずれて表示される事があります。" & vbCrLf & vbCrLf & " ・本アプリのサポートはありません。" & vbCrLf & vbCrLf & vbCrLf
        ' 
        ' TabPage_Tojiru
        ' 
        TabPage_Tojiru.Location = New Point(4, 25)
        TabPage_Tojiru.Name = "TabPage_Tojiru"
        TabPage_Tojiru.Size = New Size(632, 699)
        TabPage_Tojiru.TabIndex = 2
        TabPage_Tojiru.Text = "閉じる"
        TabPage_Tojiru.UseVisualStyleBackColor = True
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(6F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(634, 730)
        Controls.Add(TabControl_Form1)
        Name = "Form1"
        Text = "eGFR・eCCr 推算ツール"
        TabControl_Form1.ResumeLayout(False)
        TabPage_Main.ResumeLayout(False)
        TabPage_Main.PerformLayout()
        TabPage_BSA.ResumeLayout(False)
        TabPage_BSA.PerformLayout()
        TabPage_Sansyou.ResumeLayout(False)
        TabPage_Sansyou.PerformLayout()
        TabPage_Menseki.ResumeLayout(False)
        TabPage_Menseki.PerformLayout()
        TabPage_About.ResumeLayout(False)
        TabPage_About.PerformLayout()
        ResumeLayout(False)
    End Sub

#End Region

End Class
