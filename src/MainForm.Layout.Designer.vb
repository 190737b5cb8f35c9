Partial Class MainForm
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.TabControl_MainForm = New System.Windows.Forms.TabControl()
        Me.TabPage_Main = New System.Windows.Forms.TabPage()
        Me.Label_DuBios2 = New System.Windows.Forms.Label()
        Me.Label_eGFRcys_K2 = New System.Windows.Forms.Label()
        Me.Label_eGFRcys_H2 = New System.Windows.Forms.Label()
        Me.Label_Yasuda2 = New System.Windows.Forms.Label()
        Me.Label_eCCr_K2 = New System.Windows.Forms.Label()
        Me.Label_eCCr_H2 = New System.Windows.Forms.Label()
        Me.Label_eGFR_K2 = New System.Windows.Forms.Label()
        Me.Label_eGFR_H2 = New System.Windows.Forms.Label()
        Me.Label_DuBios3 = New System.Windows.Forms.Label()
        Me.Label_DuBios1 = New System.Windows.Forms.Label()
        Me.Label_eGFRcys_K3 = New System.Windows.Forms.Label()
        Me.Label_eGFRcys_K1 = New System.Windows.Forms.Label()
        Me.Label_eGFRcys_H3 = New System.Windows.Forms.Label()
        Me.Label_eGFRcys_H1 = New System.Windows.Forms.Label()
        Me.Label_Yasuda3 = New System.Windows.Forms.Label()
        Me.Label_Yasuda1 = New System.Windows.Forms.Label()
        Me.Label_eCCr_K3 = New System.Windows.Forms.Label()
        Me.Label_eCCr_K1 = New System.Windows.Forms.Label()
        Me.Label_eCCr_H3 = New System.Windows.Forms.Label()
        Me.Label_eCCr_H1 = New System.Windows.Forms.Label()
        Me.Label_eGFR_K3 = New System.Windows.Forms.Label()
        Me.Label_eGFR_K1 = New System.Windows.Forms.Label()
        Me.Label_eGFR_H3 = New System.Windows.Forms.Label()
        Me.Label_eGFR_H1 = New System.Windows.Forms.Label()
        Me.Button_Clear = New System.Windows.Forms.Button()
        Me.Label_sCys3 = New System.Windows.Forms.Label()
        Me.Label__sCCr3 = New System.Windows.Forms.Label()
        Me.Label__sCys1 = New System.Windows.Forms.Label()
        Me.TextBox_sCys2_Calc = New System.Windows.Forms.TextBox()
        Me.Label__sCCr1 = New System.Windows.Forms.Label()
        Me.TextBox_sCCr2_Calc = New System.Windows.Forms.TextBox()
        Me.Label_Sex = New System.Windows.Forms.Label()
        Me.Label_Mekata = New System.Windows.Forms.Label()
        Me.TextBox_Mekata_Calc = New System.Windows.Forms.TextBox()
        Me.Label_Setake = New System.Windows.Forms.Label()
        Me.TextBox_Setake_Calc = New System.Windows.Forms.TextBox()
        Me.Label_Age = New System.Windows.Forms.Label()
        Me.TextBox_Age_Calc = New System.Windows.Forms.TextBox()
        Me.Button_Sex_Calc = New System.Windows.Forms.Button()
        Me.TabPage_BSA = New System.Windows.Forms.TabPage()
        Me.Label_Mosteller3 = New System.Windows.Forms.Label()
        Me.Label_Coment_BSA = New System.Windows.Forms.Label()
        Me.Label_Schlich11 = New System.Windows.Forms.Label()
        Me.Label_Schlich22_BSA = New System.Windows.Forms.Label()
        Me.Label_Schlich23 = New System.Windows.Forms.Label()
        Me.Label_Schlich12_BSA = New System.Windows.Forms.Label()
        Me.Label_Schlich13 = New System.Windows.Forms.Label()
        Me.Label_Mosteller2_BSA = New System.Windows.Forms.Label()
        Me.Label_Mosteller1 = New System.Windows.Forms.Label()
        Me.Label_Kurazumi32_BSA = New System.Windows.Forms.Label()
        Me.Label_Kurazumi33_BSA = New System.Windows.Forms.Label()
        Me.Label_Kurazumi22_BSA = New System.Windows.Forms.Label()
        Me.Label_Kurazumi23_BSA = New System.Windows.Forms.Label()
        Me.Label_Kurazumi12_BSA = New System.Windows.Forms.Label()
        Me.Label_Kurazumi13_BSA = New System.Windows.Forms.Label()
        Me.Label_Kurazumi11_BSA = New System.Windows.Forms.Label()
        Me.Label_Fujimoto32_BSA = New System.Windows.Forms.Label()
        Me.Label_Fujimoto33_BSA = New System.Windows.Forms.Label()
        Me.Label_Fujimoto22_BSA = New System.Windows.Forms.Label()
        Me.Label_Fujimoto23_BSA = New System.Windows.Forms.Label()
        Me.Label_Fujimoto12_BSA = New System.Windows.Forms.Label()
        Me.Label_Fujimoto13_BSA = New System.Windows.Forms.Label()
        Me.Label_Fujimoto11_BSA = New System.Windows.Forms.Label()
        Me.Label_Takahira22_BSA = New System.Windows.Forms.Label()
        Me.Label_Takahira23_BSA = New System.Windows.Forms.Label()
        Me.Label_Takahira12_BSA = New System.Windows.Forms.Label()
        Me.Label_Takahira13_BSA = New System.Windows.Forms.Label()
        Me.Label_Takahira11_BSA = New System.Windows.Forms.Label()
        Me.Label_DuBios2_BSA = New System.Windows.Forms.Label()
        Me.Label_DuBios1_BSA = New System.Windows.Forms.Label()
        Me.Button_clear_BSA = New System.Windows.Forms.Button()
        Me.Label_Mekata_BSA = New System.Windows.Forms.Label()
        Me.TextBox_Mekata_BSA = New System.Windows.Forms.TextBox()
        Me.Label_Setake_BSA = New System.Windows.Forms.Label()
        Me.TextBox_Setake_BSA = New System.Windows.Forms.TextBox()
        Me.TabPage_Sansyou = New System.Windows.Forms.TabPage()
        Me.Label_Sansyou03 = New System.Windows.Forms.Label()
        Me.Label_Sansyou02 = New System.Windows.Forms.Label()
        Me.Label_01_Sansyou = New System.Windows.Forms.Label()
        Me.TextBox1_Sansyou = New System.Windows.Forms.TextBox()
        Me.TabPage_Menseki = New System.Windows.Forms.TabPage()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TabPage_About = New System.Windows.Forms.TabPage()
        Me.Label_Box_About = New System.Windows.Forms.Label()
        Me.TextBox1_About = New System.Windows.Forms.TextBox()
        Me.TabPage_Tojiru = New System.Windows.Forms.TabPage()
        Me.TextBox2_Sansyou = New System.Windows.Forms.TextBox()
        Me.TabControl_MainForm.SuspendLayout()
        Me.TabPage_Main.SuspendLayout()
        Me.TabPage_BSA.SuspendLayout()
        Me.TabPage_Sansyou.SuspendLayout()
        Me.TabPage_Menseki.SuspendLayout()
        Me.TabPage_About.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl_MainForm
        '
        Me.TabControl_MainForm.Controls.Add(Me.TabPage_Main)
        Me.TabControl_MainForm.Controls.Add(Me.TabPage_BSA)
        Me.TabControl_MainForm.Controls.Add(Me.TabPage_Sansyou)
        Me.TabControl_MainForm.Controls.Add(Me.TabPage_Menseki)
        Me.TabControl_MainForm.Controls.Add(Me.TabPage_About)
        Me.TabControl_MainForm.Controls.Add(Me.TabPage_Tojiru)
        Me.TabControl_MainForm.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl_MainForm.Location = New System.Drawing.Point(-4, 1)
        Me.TabControl_MainForm.Multiline = True
        Me.TabControl_MainForm.Name = "TabControl_MainForm"
        Me.TabControl_MainForm.SelectedIndex = 0
        Me.TabControl_MainForm.Size = New System.Drawing.Size(640, 730)
        Me.TabControl_MainForm.TabIndex = 0
        '
        'TabPage_Main
        '
        Me.TabPage_Main.Controls.Add(Me.Label_DuBios2)
        Me.TabPage_Main.Controls.Add(Me.Label_eGFRcys_K2)
        Me.TabPage_Main.Controls.Add(Me.Label_eGFRcys_H2)
        Me.TabPage_Main.Controls.Add(Me.Label_Yasuda2)
        Me.TabPage_Main.Controls.Add(Me.Label_eCCr_K2)
        Me.TabPage_Main.Controls.Add(Me.Label_eCCr_H2)
        Me.TabPage_Main.Controls.Add(Me.Label_eGFR_K2)
        Me.TabPage_Main.Controls.Add(Me.Label_eGFR_H2)
        Me.TabPage_Main.Controls.Add(Me.Label_DuBios3)
        Me.TabPage_Main.Controls.Add(Me.Label_DuBios1)
        Me.TabPage_Main.Controls.Add(Me.Label_eGFRcys_K3)
        Me.TabPage_Main.Controls.Add(Me.Label_eGFRcys_K1)
        Me.TabPage_Main.Controls.Add(Me.Label_eGFRcys_H3)
        Me.TabPage_Main.Controls.Add(Me.Label_eGFRcys_H1)
        Me.TabPage_Main.Controls.Add(Me.Label_Yasuda3)
        Me.TabPage_Main.Controls.Add(Me.Label_Yasuda1)
        Me.TabPage_Main.Controls.Add(Me.Label_eCCr_K3)
        Me.TabPage_Main.Controls.Add(Me.Label_eCCr_K1)
        Me.TabPage_Main.Controls.Add(Me.Label_eCCr_H3)
        Me.TabPage_Main.Controls.Add(Me.Label_eCCr_H1)
        Me.TabPage_Main.Controls.Add(Me.Label_eGFR_K3)
        Me.TabPage_Main.Controls.Add(Me.Label_eGFR_K1)
        Me.TabPage_Main.Controls.Add(Me.Label_eGFR_H3)
        Me.TabPage_Main.Controls.Add(Me.Label_eGFR_H1)
        Me.TabPage_Main.Controls.Add(Me.Button_Clear)
        Me.TabPage_Main.Controls.Add(Me.Label_sCys3)
        Me.TabPage_Main.Controls.Add(Me.Label__sCCr3)
        Me.TabPage_Main.Controls.Add(Me.Label__sCys1)
        Me.TabPage_Main.Controls.Add(Me.TextBox_sCys2_Calc)
        Me.TabPage_Main.Controls.Add(Me.Label__sCCr1)
        Me.TabPage_Main.Controls.Add(Me.TextBox_sCCr2_Calc)
        Me.TabPage_Main.Controls.Add(Me.Label_Sex)
        Me.TabPage_Main.Controls.Add(Me.Label_Mekata)
        Me.TabPage_Main.Controls.Add(Me.TextBox_Mekata_Calc)
        Me.TabPage_Main.Controls.Add(Me.Label_Setake)
        Me.TabPage_Main.Controls.Add(Me.TextBox_Setake_Calc)
        Me.TabPage_Main.Controls.Add(Me.Label_Age)
        Me.TabPage_Main.Controls.Add(Me.TextBox_Age_Calc)
        Me.TabPage_Main.Controls.Add(Me.Button_Sex_Calc)
        Me.TabPage_Main.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TabPage_Main.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Main.Name = "TabPage_Main"
        Me.TabPage_Main.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Main.Size = New System.Drawing.Size(632, 701)
        Me.TabPage_Main.TabIndex = 0
        Me.TabPage_Main.Text = "eGFR・eCCrの計算"
        Me.TabPage_Main.UseVisualStyleBackColor = True
        '
        'Label_DuBios2
        '
        Me.Label_DuBios2.BackColor = System.Drawing.Color.White
        Me.Label_DuBios2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_DuBios2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_DuBios2.Location = New System.Drawing.Point(246, 642)
        Me.Label_DuBios2.Name = "Label_DuBios2"
        Me.Label_DuBios2.Size = New System.Drawing.Size(80, 30)
        Me.Label_DuBios2.TabIndex = 50
        Me.Label_DuBios2.Text = "*.**"
        Me.Label_DuBios2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_eGFRcys_K2
        '
        Me.Label_eGFRcys_K2.BackColor = System.Drawing.Color.White
        Me.Label_eGFRcys_K2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_eGFRcys_K2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eGFRcys_K2.Location = New System.Drawing.Point(246, 571)
        Me.Label_eGFRcys_K2.Name = "Label_eGFRcys_K2"
        Me.Label_eGFRcys_K2.Size = New System.Drawing.Size(80, 30)
        Me.Label_eGFRcys_K2.TabIndex = 49
        Me.Label_eGFRcys_K2.Text = "**.**"
        Me.Label_eGFRcys_K2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_eGFRcys_H2
        '
        Me.Label_eGFRcys_H2.BackColor = System.Drawing.Color.White
        Me.Label_eGFRcys_H2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_eGFRcys_H2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eGFRcys_H2.Location = New System.Drawing.Point(246, 521)
        Me.Label_eGFRcys_H2.Name = "Label_eGFRcys_H2"
        Me.Label_eGFRcys_H2.Size = New System.Drawing.Size(80, 30)
        Me.Label_eGFRcys_H2.TabIndex = 48
        Me.Label_eGFRcys_H2.Text = "**.**"
        Me.Label_eGFRcys_H2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Yasuda2
        '
        Me.Label_Yasuda2.BackColor = System.Drawing.Color.White
        Me.Label_Yasuda2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Yasuda2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Yasuda2.Location = New System.Drawing.Point(246, 440)
        Me.Label_Yasuda2.Name = "Label_Yasuda2"
        Me.Label_Yasuda2.Size = New System.Drawing.Size(80, 30)
        Me.Label_Yasuda2.TabIndex = 47
        Me.Label_Yasuda2.Text = "**.**"
        Me.Label_Yasuda2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_eCCr_K2
        '
        Me.Label_eCCr_K2.BackColor = System.Drawing.Color.White
        Me.Label_eCCr_K2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_eCCr_K2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eCCr_K2.Location = New System.Drawing.Point(247, 330)
        Me.Label_eCCr_K2.Name = "Label_eCCr_K2"
        Me.Label_eCCr_K2.Size = New System.Drawing.Size(80, 30)
        Me.Label_eCCr_K2.TabIndex = 46
        Me.Label_eCCr_K2.Text = "**.**"
        Me.Label_eCCr_K2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_eCCr_H2
        '
        Me.Label_eCCr_H2.BackColor = System.Drawing.Color.White
        Me.Label_eCCr_H2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_eCCr_H2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eCCr_H2.Location = New System.Drawing.Point(246, 380)
        Me.Label_eCCr_H2.Name = "Label_eCCr_H2"
        Me.Label_eCCr_H2.Size = New System.Drawing.Size(80, 30)
        Me.Label_eCCr_H2.TabIndex = 45
        Me.Label_eCCr_H2.Text = "**.**"
        Me.Label_eCCr_H2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_eGFR_K2
        '
        Me.Label_eGFR_K2.BackColor = System.Drawing.Color.White
        Me.Label_eGFR_K2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_eGFR_K2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eGFR_K2.Location = New System.Drawing.Point(246, 280)
        Me.Label_eGFR_K2.Name = "Label_eGFR_K2"
        Me.Label_eGFR_K2.Size = New System.Drawing.Size(80, 30)
        Me.Label_eGFR_K2.TabIndex = 44
        Me.Label_eGFR_K2.Text = "**.**"
        Me.Label_eGFR_K2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_eGFR_H2
        '
        Me.Label_eGFR_H2.BackColor = System.Drawing.Color.White
        Me.Label_eGFR_H2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_eGFR_H2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eGFR_H2.Location = New System.Drawing.Point(246, 230)
        Me.Label_eGFR_H2.Name = "Label_eGFR_H2"
        Me.Label_eGFR_H2.Size = New System.Drawing.Size(80, 30)
        Me.Label_eGFR_H2.TabIndex = 43
        Me.Label_eGFR_H2.Text = "**.**"
        Me.Label_eGFR_H2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_DuBios3
        '
        Me.Label_DuBios3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_DuBios3.Location = New System.Drawing.Point(338, 642)
        Me.Label_DuBios3.Name = "Label_DuBios3"
        Me.Label_DuBios3.Size = New System.Drawing.Size(127, 31)
        Me.Label_DuBios3.TabIndex = 42
        Me.Label_DuBios3.Text = "(㎡)"
        Me.Label_DuBios3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_DuBios1
        '
        Me.Label_DuBios1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_DuBios1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_DuBios1.Location = New System.Drawing.Point(96, 642)
        Me.Label_DuBios1.Name = "Label_DuBios1"
        Me.Label_DuBios1.Size = New System.Drawing.Size(145, 30)
        Me.Label_DuBios1.TabIndex = 41
        Me.Label_DuBios1.Text = "体表面積( DuBios )"
        Me.Label_DuBios1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_eGFRcys_K3
        '
        Me.Label_eGFRcys_K3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eGFRcys_K3.Location = New System.Drawing.Point(338, 570)
        Me.Label_eGFRcys_K3.Name = "Label_eGFRcys_K3"
        Me.Label_eGFRcys_K3.Size = New System.Drawing.Size(127, 31)
        Me.Label_eGFRcys_K3.TabIndex = 39
        Me.Label_eGFRcys_K3.Text = "(mL/mini)"
        Me.Label_eGFRcys_K3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_eGFRcys_K1
        '
        Me.Label_eGFRcys_K1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eGFRcys_K1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_eGFRcys_K1.Location = New System.Drawing.Point(63, 570)
        Me.Label_eGFRcys_K1.Name = "Label_eGFRcys_K1"
        Me.Label_eGFRcys_K1.Size = New System.Drawing.Size(178, 30)
        Me.Label_eGFRcys_K1.TabIndex = 38
        Me.Label_eGFRcys_K1.Text = "体表面積未補正eGFRcys  (個別化eGFRcys)"
        Me.Label_eGFRcys_K1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_eGFRcys_H3
        '
        Me.Label_eGFRcys_H3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eGFRcys_H3.Location = New System.Drawing.Point(338, 520)
        Me.Label_eGFRcys_H3.Name = "Label_eGFRcys_H3"
        Me.Label_eGFRcys_H3.Size = New System.Drawing.Size(127, 31)
        Me.Label_eGFRcys_H3.TabIndex = 36
        Me.Label_eGFRcys_H3.Text = "(mL/mini/1.73㎡)"
        Me.Label_eGFRcys_H3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_eGFRcys_H1
        '
        Me.Label_eGFRcys_H1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eGFRcys_H1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_eGFRcys_H1.Location = New System.Drawing.Point(56, 520)
        Me.Label_eGFRcys_H1.Name = "Label_eGFRcys_H1"
        Me.Label_eGFRcys_H1.Size = New System.Drawing.Size(185, 30)
        Me.Label_eGFRcys_H1.TabIndex = 35
        Me.Label_eGFRcys_H1.Text = "eGFRcys（標準化eGFRcys）"
        Me.Label_eGFRcys_H1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Yasuda3
        '
        Me.Label_Yasuda3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Yasuda3.Location = New System.Drawing.Point(338, 440)
        Me.Label_Yasuda3.Name = "Label_Yasuda3"
        Me.Label_Yasuda3.Size = New System.Drawing.Size(127, 31)
        Me.Label_Yasuda3.TabIndex = 33
        Me.Label_Yasuda3.Text = "(mL/mini)"
        Me.Label_Yasuda3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Yasuda1
        '
        Me.Label_Yasuda1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Yasuda1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Yasuda1.Location = New System.Drawing.Point(120, 440)
        Me.Label_Yasuda1.Name = "Label_Yasuda1"
        Me.Label_Yasuda1.Size = New System.Drawing.Size(121, 30)
        Me.Label_Yasuda1.TabIndex = 32
        Me.Label_Yasuda1.Text = "安田式"
        Me.Label_Yasuda1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_eCCr_K3
        '
        Me.Label_eCCr_K3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eCCr_K3.Location = New System.Drawing.Point(338, 327)
        Me.Label_eCCr_K3.Name = "Label_eCCr_K3"
        Me.Label_eCCr_K3.Size = New System.Drawing.Size(127, 31)
        Me.Label_eCCr_K3.TabIndex = 30
        Me.Label_eCCr_K3.Text = "(mL/mini)"
        Me.Label_eCCr_K3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_eCCr_K1
        '
        Me.Label_eCCr_K1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eCCr_K1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_eCCr_K1.Location = New System.Drawing.Point(63, 327)
        Me.Label_eCCr_K1.Name = "Label_eCCr_K1"
        Me.Label_eCCr_K1.Size = New System.Drawing.Size(178, 30)
        Me.Label_eCCr_K1.TabIndex = 29
        Me.Label_eCCr_K1.Text = "eCCr（個別化eCCr）"
        Me.Label_eCCr_K1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_eCCr_H3
        '
        Me.Label_eCCr_H3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eCCr_H3.Location = New System.Drawing.Point(337, 380)
        Me.Label_eCCr_H3.Name = "Label_eCCr_H3"
        Me.Label_eCCr_H3.Size = New System.Drawing.Size(127, 31)
        Me.Label_eCCr_H3.TabIndex = 27
        Me.Label_eCCr_H3.Text = "(mL/mini/1.73㎡)"
        Me.Label_eCCr_H3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_eCCr_H1
        '
        Me.Label_eCCr_H1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eCCr_H1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_eCCr_H1.Location = New System.Drawing.Point(96, 380)
        Me.Label_eCCr_H1.Name = "Label_eCCr_H1"
        Me.Label_eCCr_H1.Size = New System.Drawing.Size(144, 30)
        Me.Label_eCCr_H1.TabIndex = 26
        Me.Label_eCCr_H1.Text = "体表面積補正eCCr  (標準化eCCr)"
        Me.Label_eCCr_H1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_eGFR_K3
        '
        Me.Label_eGFR_K3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eGFR_K3.Location = New System.Drawing.Point(338, 280)
        Me.Label_eGFR_K3.Name = "Label_eGFR_K3"
        Me.Label_eGFR_K3.Size = New System.Drawing.Size(127, 31)
        Me.Label_eGFR_K3.TabIndex = 24
        Me.Label_eGFR_K3.Text = "(mL/mini)"
        Me.Label_eGFR_K3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_eGFR_K1
        '
        Me.Label_eGFR_K1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eGFR_K1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_eGFR_K1.Location = New System.Drawing.Point(74, 280)
        Me.Label_eGFR_K1.Name = "Label_eGFR_K1"
        Me.Label_eGFR_K1.Size = New System.Drawing.Size(167, 30)
        Me.Label_eGFR_K1.TabIndex = 23
        Me.Label_eGFR_K1.Text = "体表面積未補正eGFRcr（個別化eGFR）"
        Me.Label_eGFR_K1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_eGFR_H3
        '
        Me.Label_eGFR_H3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eGFR_H3.Location = New System.Drawing.Point(338, 230)
        Me.Label_eGFR_H3.Name = "Label_eGFR_H3"
        Me.Label_eGFR_H3.Size = New System.Drawing.Size(127, 31)
        Me.Label_eGFR_H3.TabIndex = 21
        Me.Label_eGFR_H3.Text = "(mL/mini/1.73㎡)"
        Me.Label_eGFR_H3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_eGFR_H1
        '
        Me.Label_eGFR_H1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_eGFR_H1.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label_eGFR_H1.Location = New System.Drawing.Point(63, 230)
        Me.Label_eGFR_H1.Name = "Label_eGFR_H1"
        Me.Label_eGFR_H1.Size = New System.Drawing.Size(178, 31)
        Me.Label_eGFR_H1.TabIndex = 20
        Me.Label_eGFR_H1.Text = "eGFRcr（標準化eGFR）"
        Me.Label_eGFR_H1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Clear
        '
        Me.Button_Clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Clear.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Clear.Location = New System.Drawing.Point(12, 6)
        Me.Button_Clear.Name = "Button_Clear"
        Me.Button_Clear.Size = New System.Drawing.Size(43, 21)
        Me.Button_Clear.TabIndex = 18
        Me.Button_Clear.Text = "Clear"
        Me.Button_Clear.UseVisualStyleBackColor = True
        '
        'Label_sCys3
        '
        Me.Label_sCys3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_sCys3.Location = New System.Drawing.Point(338, 150)
        Me.Label_sCys3.Name = "Label_sCys3"
        Me.Label_sCys3.Size = New System.Drawing.Size(60, 31)
        Me.Label_sCys3.TabIndex = 17
        Me.Label_sCys3.Text = "(mg/L)"
        Me.Label_sCys3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label__sCCr3
        '
        Me.Label__sCCr3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label__sCCr3.Location = New System.Drawing.Point(338, 102)
        Me.Label__sCCr3.Name = "Label__sCCr3"
        Me.Label__sCCr3.Size = New System.Drawing.Size(60, 31)
        Me.Label__sCCr3.TabIndex = 16
        Me.Label__sCCr3.Text = "(mg/dL)"
        Me.Label__sCCr3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label__sCys1
        '
        Me.Label__sCys1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label__sCys1.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label__sCys1.Location = New System.Drawing.Point(120, 150)
        Me.Label__sCys1.Name = "Label__sCys1"
        Me.Label__sCys1.Size = New System.Drawing.Size(121, 31)
        Me.Label__sCys1.TabIndex = 15
        Me.Label__sCys1.Text = "血性シスタチン(S-CysC)"
        Me.Label__sCys1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_sCys2_Calc
        '
        Me.TextBox_sCys2_Calc.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox_sCys2_Calc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_sCys2_Calc.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_sCys2_Calc.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_sCys2_Calc.Location = New System.Drawing.Point(247, 150)
        Me.TextBox_sCys2_Calc.Margin = New System.Windows.Forms.Padding(3, 20, 3, 10)
        Me.TextBox_sCys2_Calc.Multiline = True
        Me.TextBox_sCys2_Calc.Name = "TextBox_sCys2_Calc"
        Me.TextBox_sCys2_Calc.Size = New System.Drawing.Size(80, 31)
        Me.TextBox_sCys2_Calc.TabIndex = 14
        Me.TextBox_sCys2_Calc.Text = "＊．＊＊"
        Me.TextBox_sCys2_Calc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label__sCCr1
        '
        Me.Label__sCCr1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label__sCCr1.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label__sCCr1.Location = New System.Drawing.Point(88, 102)
        Me.Label__sCCr1.Name = "Label__sCCr1"
        Me.Label__sCCr1.Size = New System.Drawing.Size(152, 31)
        Me.Label__sCCr1.TabIndex = 13
        Me.Label__sCCr1.Text = "血性クレアチニン(S-Cr)"
        Me.Label__sCCr1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_sCCr2_Calc
        '
        Me.TextBox_sCCr2_Calc.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox_sCCr2_Calc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_sCCr2_Calc.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_sCCr2_Calc.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_sCCr2_Calc.Location = New System.Drawing.Point(246, 100)
        Me.TextBox_sCCr2_Calc.Margin = New System.Windows.Forms.Padding(3, 20, 3, 10)
        Me.TextBox_sCCr2_Calc.Multiline = True
        Me.TextBox_sCCr2_Calc.Name = "TextBox_sCCr2_Calc"
        Me.TextBox_sCCr2_Calc.Size = New System.Drawing.Size(81, 31)
        Me.TextBox_sCCr2_Calc.TabIndex = 12
        Me.TextBox_sCCr2_Calc.Text = "＊．＊＊"
        Me.TextBox_sCCr2_Calc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Sex
        '
        Me.Label_Sex.Location = New System.Drawing.Point(146, 21)
        Me.Label_Sex.Name = "Label_Sex"
        Me.Label_Sex.Size = New System.Drawing.Size(54, 24)
        Me.Label_Sex.TabIndex = 11
        Me.Label_Sex.Text = "性別"
        Me.Label_Sex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Mekata
        '
        Me.Label_Mekata.Location = New System.Drawing.Point(473, 21)
        Me.Label_Mekata.Name = "Label_Mekata"
        Me.Label_Mekata.Size = New System.Drawing.Size(54, 24)
        Me.Label_Mekata.TabIndex = 10
        Me.Label_Mekata.Text = "体重(kg)"
        Me.Label_Mekata.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Mekata_Calc
        '
        Me.TextBox_Mekata_Calc.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox_Mekata_Calc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Mekata_Calc.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_Mekata_Calc.Location = New System.Drawing.Point(463, 48)
        Me.TextBox_Mekata_Calc.Multiline = True
        Me.TextBox_Mekata_Calc.Name = "TextBox_Mekata_Calc"
        Me.TextBox_Mekata_Calc.Size = New System.Drawing.Size(74, 31)
        Me.TextBox_Mekata_Calc.TabIndex = 9
        Me.TextBox_Mekata_Calc.Text = "＊＊"
        Me.TextBox_Mekata_Calc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Setake
        '
        Me.Label_Setake.Location = New System.Drawing.Point(370, 21)
        Me.Label_Setake.Name = "Label_Setake"
        Me.Label_Setake.Size = New System.Drawing.Size(54, 24)
        Me.Label_Setake.TabIndex = 6
        Me.Label_Setake.Text = "身長(cm)"
        Me.Label_Setake.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Setake_Calc
        '
        Me.TextBox_Setake_Calc.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox_Setake_Calc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Setake_Calc.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_Setake_Calc.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_Setake_Calc.Location = New System.Drawing.Point(360, 48)
        Me.TextBox_Setake_Calc.Multiline = True
        Me.TextBox_Setake_Calc.Name = "TextBox_Setake_Calc"
        Me.TextBox_Setake_Calc.Size = New System.Drawing.Size(74, 31)
        Me.TextBox_Setake_Calc.TabIndex = 5
        Me.TextBox_Setake_Calc.Text = "＊＊＊"
        Me.TextBox_Setake_Calc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Age
        '
        Me.Label_Age.Location = New System.Drawing.Point(257, 21)
        Me.Label_Age.Name = "Label_Age"
        Me.Label_Age.Size = New System.Drawing.Size(60, 24)
        Me.Label_Age.TabIndex = 4
        Me.Label_Age.Text = "年齢"
        Me.Label_Age.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Age_Calc
        '
        Me.TextBox_Age_Calc.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox_Age_Calc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Age_Calc.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_Age_Calc.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_Age_Calc.Location = New System.Drawing.Point(246, 48)
        Me.TextBox_Age_Calc.Margin = New System.Windows.Forms.Padding(100, 40, 3, 10)
        Me.TextBox_Age_Calc.Multiline = True
        Me.TextBox_Age_Calc.Name = "TextBox_Age_Calc"
        Me.TextBox_Age_Calc.Size = New System.Drawing.Size(80, 31)
        Me.TextBox_Age_Calc.TabIndex = 2
        Me.TextBox_Age_Calc.Text = "＊＊"
        Me.TextBox_Age_Calc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_Sex_Calc
        '
        Me.Button_Sex_Calc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Sex_Calc.Location = New System.Drawing.Point(145, 48)
        Me.Button_Sex_Calc.Name = "Button_Sex_Calc"
        Me.Button_Sex_Calc.Size = New System.Drawing.Size(67, 33)
        Me.Button_Sex_Calc.TabIndex = 0
        Me.Button_Sex_Calc.Text = "男性"
        Me.Button_Sex_Calc.UseVisualStyleBackColor = True
        '
        'TabPage_BSA
        '
        Me.TabPage_BSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage_BSA.Controls.Add(Me.Label_Mosteller3)
        Me.TabPage_BSA.Controls.Add(Me.Label_Coment_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Schlich11)
        Me.TabPage_BSA.Controls.Add(Me.Label_Schlich22_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Schlich23)
        Me.TabPage_BSA.Controls.Add(Me.Label_Schlich12_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Schlich13)
        Me.TabPage_BSA.Controls.Add(Me.Label_Mosteller2_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Mosteller1)
        Me.TabPage_BSA.Controls.Add(Me.Label_Kurazumi32_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Kurazumi33_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Kurazumi22_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Kurazumi23_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Kurazumi12_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Kurazumi13_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Kurazumi11_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Fujimoto32_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Fujimoto33_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Fujimoto22_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Fujimoto23_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Fujimoto12_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Fujimoto13_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Fujimoto11_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Takahira22_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Takahira23_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Takahira12_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Takahira13_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Takahira11_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_DuBios2_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_DuBios1_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Button_clear_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Mekata_BSA)
        Me.TabPage_BSA.Controls.Add(Me.TextBox_Mekata_BSA)
        Me.TabPage_BSA.Controls.Add(Me.Label_Setake_BSA)
        Me.TabPage_BSA.Controls.Add(Me.TextBox_Setake_BSA)
        Me.TabPage_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage_BSA.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TabPage_BSA.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_BSA.Name = "TabPage_BSA"
        Me.TabPage_BSA.Size = New System.Drawing.Size(632, 701)
        Me.TabPage_BSA.TabIndex = 5
        Me.TabPage_BSA.Text = "体表面積"
        Me.TabPage_BSA.UseVisualStyleBackColor = True
        '
        'Label_Mosteller3
        '
        Me.Label_Mosteller3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Mosteller3.Location = New System.Drawing.Point(335, 380)
        Me.Label_Mosteller3.Name = "Label_Mosteller3"
        Me.Label_Mosteller3.Size = New System.Drawing.Size(160, 31)
        Me.Label_Mosteller3.TabIndex = 88
        Me.Label_Mosteller3.Text = "√身長ｘ体重/3600"
        Me.Label_Mosteller3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Coment_BSA
        '
        Me.Label_Coment_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Coment_BSA.Location = New System.Drawing.Point(11, 663)
        Me.Label_Coment_BSA.Name = "Label_Coment_BSA"
        Me.Label_Coment_BSA.Size = New System.Drawing.Size(280, 31)
        Me.Label_Coment_BSA.TabIndex = 87
        Me.Label_Coment_BSA.Text = "＊　計算式によらず単位は（㎡）です。　＊"
        Me.Label_Coment_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Schlich11
        '
        Me.Label_Schlich11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Schlich11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Schlich11.Location = New System.Drawing.Point(93, 580)
        Me.Label_Schlich11.Name = "Label_Schlich11"
        Me.Label_Schlich11.Size = New System.Drawing.Size(145, 30)
        Me.Label_Schlich11.TabIndex = 86
        Me.Label_Schlich11.Text = "Schlich" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(2010)"
        Me.Label_Schlich11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Schlich22_BSA
        '
        Me.Label_Schlich22_BSA.BackColor = System.Drawing.Color.White
        Me.Label_Schlich22_BSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Schlich22_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Schlich22_BSA.Location = New System.Drawing.Point(244, 620)
        Me.Label_Schlich22_BSA.Name = "Label_Schlich22_BSA"
        Me.Label_Schlich22_BSA.Size = New System.Drawing.Size(80, 30)
        Me.Label_Schlich22_BSA.TabIndex = 85
        Me.Label_Schlich22_BSA.Text = "*.*"
        Me.Label_Schlich22_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Schlich23
        '
        Me.Label_Schlich23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Schlich23.Location = New System.Drawing.Point(329, 620)
        Me.Label_Schlich23.Name = "Label_Schlich23"
        Me.Label_Schlich23.Size = New System.Drawing.Size(160, 31)
        Me.Label_Schlich23.TabIndex = 84
        Me.Label_Schlich23.Text = "男性"
        Me.Label_Schlich23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Schlich12_BSA
        '
        Me.Label_Schlich12_BSA.BackColor = System.Drawing.Color.White
        Me.Label_Schlich12_BSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Schlich12_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Schlich12_BSA.Location = New System.Drawing.Point(243, 580)
        Me.Label_Schlich12_BSA.Name = "Label_Schlich12_BSA"
        Me.Label_Schlich12_BSA.Size = New System.Drawing.Size(80, 30)
        Me.Label_Schlich12_BSA.TabIndex = 82
        Me.Label_Schlich12_BSA.Text = "*.*"
        Me.Label_Schlich12_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Schlich13
        '
        Me.Label_Schlich13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Schlich13.Location = New System.Drawing.Point(329, 580)
        Me.Label_Schlich13.Name = "Label_Schlich13"
        Me.Label_Schlich13.Size = New System.Drawing.Size(160, 30)
        Me.Label_Schlich13.TabIndex = 81
        Me.Label_Schlich13.Text = "女性"
        Me.Label_Schlich13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Mosteller2_BSA
        '
        Me.Label_Mosteller2_BSA.BackColor = System.Drawing.Color.White
        Me.Label_Mosteller2_BSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Mosteller2_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Mosteller2_BSA.Location = New System.Drawing.Point(243, 380)
        Me.Label_Mosteller2_BSA.Name = "Label_Mosteller2_BSA"
        Me.Label_Mosteller2_BSA.Size = New System.Drawing.Size(80, 30)
        Me.Label_Mosteller2_BSA.TabIndex = 79
        Me.Label_Mosteller2_BSA.Text = "*.*"
        Me.Label_Mosteller2_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Mosteller1
        '
        Me.Label_Mosteller1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Mosteller1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Mosteller1.Location = New System.Drawing.Point(93, 383)
        Me.Label_Mosteller1.Name = "Label_Mosteller1"
        Me.Label_Mosteller1.Size = New System.Drawing.Size(145, 30)
        Me.Label_Mosteller1.TabIndex = 77
        Me.Label_Mosteller1.Text = "Mosteller" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(1987)"
        Me.Label_Mosteller1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Kurazumi32_BSA
        '
        Me.Label_Kurazumi32_BSA.BackColor = System.Drawing.Color.White
        Me.Label_Kurazumi32_BSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Kurazumi32_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Kurazumi32_BSA.Location = New System.Drawing.Point(243, 520)
        Me.Label_Kurazumi32_BSA.Name = "Label_Kurazumi32_BSA"
        Me.Label_Kurazumi32_BSA.Size = New System.Drawing.Size(80, 30)
        Me.Label_Kurazumi32_BSA.TabIndex = 76
        Me.Label_Kurazumi32_BSA.Text = "*.*"
        Me.Label_Kurazumi32_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Kurazumi33_BSA
        '
        Me.Label_Kurazumi33_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Kurazumi33_BSA.Location = New System.Drawing.Point(329, 520)
        Me.Label_Kurazumi33_BSA.Name = "Label_Kurazumi33_BSA"
        Me.Label_Kurazumi33_BSA.Size = New System.Drawing.Size(160, 31)
        Me.Label_Kurazumi33_BSA.TabIndex = 75
        Me.Label_Kurazumi33_BSA.Text = "日本人青年女性式"
        Me.Label_Kurazumi33_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Kurazumi22_BSA
        '
        Me.Label_Kurazumi22_BSA.BackColor = System.Drawing.Color.White
        Me.Label_Kurazumi22_BSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Kurazumi22_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Kurazumi22_BSA.Location = New System.Drawing.Point(243, 480)
        Me.Label_Kurazumi22_BSA.Name = "Label_Kurazumi22_BSA"
        Me.Label_Kurazumi22_BSA.Size = New System.Drawing.Size(80, 30)
        Me.Label_Kurazumi22_BSA.TabIndex = 74
        Me.Label_Kurazumi22_BSA.Text = "*.*"
        Me.Label_Kurazumi22_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Kurazumi23_BSA
        '
        Me.Label_Kurazumi23_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Kurazumi23_BSA.Location = New System.Drawing.Point(329, 480)
        Me.Label_Kurazumi23_BSA.Name = "Label_Kurazumi23_BSA"
        Me.Label_Kurazumi23_BSA.Size = New System.Drawing.Size(160, 31)
        Me.Label_Kurazumi23_BSA.TabIndex = 73
        Me.Label_Kurazumi23_BSA.Text = "日本人青年男性式"
        Me.Label_Kurazumi23_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Kurazumi12_BSA
        '
        Me.Label_Kurazumi12_BSA.BackColor = System.Drawing.Color.White
        Me.Label_Kurazumi12_BSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Kurazumi12_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Kurazumi12_BSA.Location = New System.Drawing.Point(243, 440)
        Me.Label_Kurazumi12_BSA.Name = "Label_Kurazumi12_BSA"
        Me.Label_Kurazumi12_BSA.Size = New System.Drawing.Size(80, 30)
        Me.Label_Kurazumi12_BSA.TabIndex = 71
        Me.Label_Kurazumi12_BSA.Text = "*.*"
        Me.Label_Kurazumi12_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Kurazumi13_BSA
        '
        Me.Label_Kurazumi13_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Kurazumi13_BSA.Location = New System.Drawing.Point(329, 440)
        Me.Label_Kurazumi13_BSA.Name = "Label_Kurazumi13_BSA"
        Me.Label_Kurazumi13_BSA.Size = New System.Drawing.Size(160, 30)
        Me.Label_Kurazumi13_BSA.TabIndex = 70
        Me.Label_Kurazumi13_BSA.Text = "日本人青年男女式"
        Me.Label_Kurazumi13_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Kurazumi11_BSA
        '
        Me.Label_Kurazumi11_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Kurazumi11_BSA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Kurazumi11_BSA.Location = New System.Drawing.Point(93, 443)
        Me.Label_Kurazumi11_BSA.Name = "Label_Kurazumi11_BSA"
        Me.Label_Kurazumi11_BSA.Size = New System.Drawing.Size(145, 30)
        Me.Label_Kurazumi11_BSA.TabIndex = 69
        Me.Label_Kurazumi11_BSA.Text = "蔵澄" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(2003)"
        Me.Label_Kurazumi11_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Fujimoto32_BSA
        '
        Me.Label_Fujimoto32_BSA.BackColor = System.Drawing.Color.White
        Me.Label_Fujimoto32_BSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Fujimoto32_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Fujimoto32_BSA.Location = New System.Drawing.Point(243, 320)
        Me.Label_Fujimoto32_BSA.Name = "Label_Fujimoto32_BSA"
        Me.Label_Fujimoto32_BSA.Size = New System.Drawing.Size(80, 30)
        Me.Label_Fujimoto32_BSA.TabIndex = 68
        Me.Label_Fujimoto32_BSA.Text = "*.*"
        Me.Label_Fujimoto32_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Fujimoto33_BSA
        '
        Me.Label_Fujimoto33_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Fujimoto33_BSA.Location = New System.Drawing.Point(335, 320)
        Me.Label_Fujimoto33_BSA.Name = "Label_Fujimoto33_BSA"
        Me.Label_Fujimoto33_BSA.Size = New System.Drawing.Size(160, 31)
        Me.Label_Fujimoto33_BSA.TabIndex = 67
        Me.Label_Fujimoto33_BSA.Text = "  6 歳以上：一般式"
        Me.Label_Fujimoto33_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Fujimoto22_BSA
        '
        Me.Label_Fujimoto22_BSA.BackColor = System.Drawing.Color.White
        Me.Label_Fujimoto22_BSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Fujimoto22_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Fujimoto22_BSA.Location = New System.Drawing.Point(243, 280)
        Me.Label_Fujimoto22_BSA.Name = "Label_Fujimoto22_BSA"
        Me.Label_Fujimoto22_BSA.Size = New System.Drawing.Size(80, 30)
        Me.Label_Fujimoto22_BSA.TabIndex = 65
        Me.Label_Fujimoto22_BSA.Text = "*.*"
        Me.Label_Fujimoto22_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Fujimoto23_BSA
        '
        Me.Label_Fujimoto23_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Fujimoto23_BSA.Location = New System.Drawing.Point(335, 280)
        Me.Label_Fujimoto23_BSA.Name = "Label_Fujimoto23_BSA"
        Me.Label_Fujimoto23_BSA.Size = New System.Drawing.Size(160, 31)
        Me.Label_Fujimoto23_BSA.TabIndex = 64
        Me.Label_Fujimoto23_BSA.Text = "1-5 歳代：幼児式"
        Me.Label_Fujimoto23_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Fujimoto12_BSA
        '
        Me.Label_Fujimoto12_BSA.BackColor = System.Drawing.Color.White
        Me.Label_Fujimoto12_BSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Fujimoto12_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Fujimoto12_BSA.Location = New System.Drawing.Point(243, 240)
        Me.Label_Fujimoto12_BSA.Name = "Label_Fujimoto12_BSA"
        Me.Label_Fujimoto12_BSA.Size = New System.Drawing.Size(80, 30)
        Me.Label_Fujimoto12_BSA.TabIndex = 62
        Me.Label_Fujimoto12_BSA.Text = "*.*"
        Me.Label_Fujimoto12_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Fujimoto13_BSA
        '
        Me.Label_Fujimoto13_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Fujimoto13_BSA.Location = New System.Drawing.Point(335, 240)
        Me.Label_Fujimoto13_BSA.Name = "Label_Fujimoto13_BSA"
        Me.Label_Fujimoto13_BSA.Size = New System.Drawing.Size(160, 31)
        Me.Label_Fujimoto13_BSA.TabIndex = 61
        Me.Label_Fujimoto13_BSA.Text = "  0 歳代：乳幼児式"
        Me.Label_Fujimoto13_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Fujimoto11_BSA
        '
        Me.Label_Fujimoto11_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Fujimoto11_BSA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Fujimoto11_BSA.Location = New System.Drawing.Point(93, 243)
        Me.Label_Fujimoto11_BSA.Name = "Label_Fujimoto11_BSA"
        Me.Label_Fujimoto11_BSA.Size = New System.Drawing.Size(145, 30)
        Me.Label_Fujimoto11_BSA.TabIndex = 60
        Me.Label_Fujimoto11_BSA.Text = "藤本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(1968)"
        Me.Label_Fujimoto11_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Takahira22_BSA
        '
        Me.Label_Takahira22_BSA.BackColor = System.Drawing.Color.White
        Me.Label_Takahira22_BSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Takahira22_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Takahira22_BSA.Location = New System.Drawing.Point(243, 190)
        Me.Label_Takahira22_BSA.Name = "Label_Takahira22_BSA"
        Me.Label_Takahira22_BSA.Size = New System.Drawing.Size(80, 30)
        Me.Label_Takahira22_BSA.TabIndex = 59
        Me.Label_Takahira22_BSA.Text = "*.*"
        Me.Label_Takahira22_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Takahira23_BSA
        '
        Me.Label_Takahira23_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Takahira23_BSA.Location = New System.Drawing.Point(335, 190)
        Me.Label_Takahira23_BSA.Name = "Label_Takahira23_BSA"
        Me.Label_Takahira23_BSA.Size = New System.Drawing.Size(160, 31)
        Me.Label_Takahira23_BSA.TabIndex = 58
        Me.Label_Takahira23_BSA.Text = "日本人體表面積(2)式"
        Me.Label_Takahira23_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Takahira12_BSA
        '
        Me.Label_Takahira12_BSA.BackColor = System.Drawing.Color.White
        Me.Label_Takahira12_BSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Takahira12_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Takahira12_BSA.Location = New System.Drawing.Point(243, 150)
        Me.Label_Takahira12_BSA.Name = "Label_Takahira12_BSA"
        Me.Label_Takahira12_BSA.Size = New System.Drawing.Size(80, 30)
        Me.Label_Takahira12_BSA.TabIndex = 56
        Me.Label_Takahira12_BSA.Text = "*.*"
        Me.Label_Takahira12_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Takahira13_BSA
        '
        Me.Label_Takahira13_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Takahira13_BSA.Location = New System.Drawing.Point(335, 150)
        Me.Label_Takahira13_BSA.Name = "Label_Takahira13_BSA"
        Me.Label_Takahira13_BSA.Size = New System.Drawing.Size(160, 31)
        Me.Label_Takahira13_BSA.TabIndex = 55
        Me.Label_Takahira13_BSA.Text = "日本人體表面積(１)式"
        Me.Label_Takahira13_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Takahira11_BSA
        '
        Me.Label_Takahira11_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Takahira11_BSA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Takahira11_BSA.Location = New System.Drawing.Point(93, 153)
        Me.Label_Takahira11_BSA.Name = "Label_Takahira11_BSA"
        Me.Label_Takahira11_BSA.Size = New System.Drawing.Size(145, 30)
        Me.Label_Takahira11_BSA.TabIndex = 54
        Me.Label_Takahira11_BSA.Text = "高比良" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(1925)"
        Me.Label_Takahira11_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DuBios2_BSA
        '
        Me.Label_DuBios2_BSA.BackColor = System.Drawing.Color.White
        Me.Label_DuBios2_BSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_DuBios2_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_DuBios2_BSA.Location = New System.Drawing.Point(243, 100)
        Me.Label_DuBios2_BSA.Name = "Label_DuBios2_BSA"
        Me.Label_DuBios2_BSA.Size = New System.Drawing.Size(80, 30)
        Me.Label_DuBios2_BSA.TabIndex = 53
        Me.Label_DuBios2_BSA.Text = "*.*"
        Me.Label_DuBios2_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_DuBios1_BSA
        '
        Me.Label_DuBios1_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_DuBios1_BSA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_DuBios1_BSA.Location = New System.Drawing.Point(92, 103)
        Me.Label_DuBios1_BSA.Name = "Label_DuBios1_BSA"
        Me.Label_DuBios1_BSA.Size = New System.Drawing.Size(145, 30)
        Me.Label_DuBios1_BSA.TabIndex = 51
        Me.Label_DuBios1_BSA.Text = "Du Bios" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(1916)"
        Me.Label_DuBios1_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_clear_BSA
        '
        Me.Button_clear_BSA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_clear_BSA.Location = New System.Drawing.Point(11, 13)
        Me.Button_clear_BSA.Name = "Button_clear_BSA"
        Me.Button_clear_BSA.Size = New System.Drawing.Size(50, 25)
        Me.Button_clear_BSA.TabIndex = 19
        Me.Button_clear_BSA.Text = "Clear"
        Me.Button_clear_BSA.UseVisualStyleBackColor = True
        '
        'Label_Mekata_BSA
        '
        Me.Label_Mekata_BSA.Location = New System.Drawing.Point(291, 14)
        Me.Label_Mekata_BSA.Name = "Label_Mekata_BSA"
        Me.Label_Mekata_BSA.Size = New System.Drawing.Size(74, 24)
        Me.Label_Mekata_BSA.TabIndex = 17
        Me.Label_Mekata_BSA.Text = "体重(kg)"
        Me.Label_Mekata_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Mekata_BSA
        '
        Me.TextBox_Mekata_BSA.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox_Mekata_BSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Mekata_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_Mekata_BSA.Location = New System.Drawing.Point(291, 41)
        Me.TextBox_Mekata_BSA.Multiline = True
        Me.TextBox_Mekata_BSA.Name = "TextBox_Mekata_BSA"
        Me.TextBox_Mekata_BSA.Size = New System.Drawing.Size(74, 31)
        Me.TextBox_Mekata_BSA.TabIndex = 16
        Me.TextBox_Mekata_BSA.Text = "＊＊"
        Me.TextBox_Mekata_BSA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Setake_BSA
        '
        Me.Label_Setake_BSA.Location = New System.Drawing.Point(186, 14)
        Me.Label_Setake_BSA.Name = "Label_Setake_BSA"
        Me.Label_Setake_BSA.Size = New System.Drawing.Size(74, 24)
        Me.Label_Setake_BSA.TabIndex = 15
        Me.Label_Setake_BSA.Text = "身長(cm)"
        Me.Label_Setake_BSA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Setake_BSA
        '
        Me.TextBox_Setake_BSA.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox_Setake_BSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Setake_BSA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_Setake_BSA.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_Setake_BSA.Location = New System.Drawing.Point(186, 41)
        Me.TextBox_Setake_BSA.Multiline = True
        Me.TextBox_Setake_BSA.Name = "TextBox_Setake_BSA"
        Me.TextBox_Setake_BSA.Size = New System.Drawing.Size(74, 31)
        Me.TextBox_Setake_BSA.TabIndex = 14
        Me.TextBox_Setake_BSA.Text = "＊＊＊"
        Me.TextBox_Setake_BSA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage_Sansyou
        '
        Me.TabPage_Sansyou.BackColor = System.Drawing.Color.White
        Me.TabPage_Sansyou.Controls.Add(Me.TextBox2_Sansyou)
        Me.TabPage_Sansyou.Controls.Add(Me.Label_Sansyou03)
        Me.TabPage_Sansyou.Controls.Add(Me.Label_Sansyou02)
        Me.TabPage_Sansyou.Controls.Add(Me.Label_01_Sansyou)
        Me.TabPage_Sansyou.Controls.Add(Me.TextBox1_Sansyou)
        Me.TabPage_Sansyou.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Sansyou.Name = "TabPage_Sansyou"
        Me.TabPage_Sansyou.Size = New System.Drawing.Size(632, 701)
        Me.TabPage_Sansyou.TabIndex = 4
        Me.TabPage_Sansyou.Text = "参照"
        '
        'Label_Sansyou03
        '
        Me.Label_Sansyou03.BackColor = System.Drawing.Color.White
        Me.Label_Sansyou03.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Sansyou03.Location = New System.Drawing.Point(46, 105)
        Me.Label_Sansyou03.Name = "Label_Sansyou03"
        Me.Label_Sansyou03.Size = New System.Drawing.Size(546, 40)
        Me.Label_Sansyou03.TabIndex = 8
        Me.Label_Sansyou03.Text = "●クレアチニンクリアランスとは？ 計算式や基準値・eGFRとの違い：NursePlus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  https://kango.mynavi" &
            ".jp/contents/nurseplus/career_skillup/20241228-2175945/"
        Me.Label_Sansyou03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Sansyou02
        '
        Me.Label_Sansyou02.BackColor = System.Drawing.Color.White
        Me.Label_Sansyou02.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Sansyou02.Location = New System.Drawing.Point(46, 65)
        Me.Label_Sansyou02.Name = "Label_Sansyou02"
        Me.Label_Sansyou02.Size = New System.Drawing.Size(546, 40)
        Me.Label_Sansyou02.TabIndex = 7
        Me.Label_Sansyou02.Text = "●体表面積、Ｃｃｒ計算：日本臨床腫瘍グループ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    https://jcog.jp/doctor/tool/calc/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label_Sansyou02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_01_Sansyou
        '
        Me.Label_01_Sansyou.BackColor = System.Drawing.Color.White
        Me.Label_01_Sansyou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_01_Sansyou.Location = New System.Drawing.Point(46, 13)
        Me.Label_01_Sansyou.Name = "Label_01_Sansyou"
        Me.Label_01_Sansyou.Size = New System.Drawing.Size(546, 40)
        Me.Label_01_Sansyou.TabIndex = 6
        Me.Label_01_Sansyou.Text = "●薬物投与量設定に使用する腎機能推算式：日本腎臓病薬物療法学会" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   https://jsnp.or" &
            "g/egfr/"
        Me.Label_01_Sansyou.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox1_Sansyou
        '
        Me.TextBox1_Sansyou.BackColor = System.Drawing.Color.White
        Me.TextBox1_Sansyou.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1_Sansyou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1_Sansyou.Location = New System.Drawing.Point(46, 161)
        Me.TextBox1_Sansyou.Multiline = True
        Me.TextBox1_Sansyou.Name = "TextBox1_Sansyou"
        Me.TextBox1_Sansyou.Size = New System.Drawing.Size(560, 107)
        Me.TextBox1_Sansyou.TabIndex = 1
        Me.TextBox1_Sansyou.Text = resources.GetString("TextBox1_Sansyou.Text")
        '
        'TabPage_Menseki
        '
        Me.TabPage_Menseki.BackColor = System.Drawing.Color.White
        Me.TabPage_Menseki.Controls.Add(Me.TextBox2)
        Me.TabPage_Menseki.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Menseki.Name = "TabPage_Menseki"
        Me.TabPage_Menseki.Size = New System.Drawing.Size(632, 701)
        Me.TabPage_Menseki.TabIndex = 3
        Me.TabPage_Menseki.Text = "免責"
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(58, 48)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(533, 245)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        '
        'TabPage_About
        '
        Me.TabPage_About.BackColor = System.Drawing.Color.White
        Me.TabPage_About.Controls.Add(Me.Label_Box_About)
        Me.TabPage_About.Controls.Add(Me.TextBox1_About)
        Me.TabPage_About.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_About.Name = "TabPage_About"
        Me.TabPage_About.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_About.Size = New System.Drawing.Size(632, 701)
        Me.TabPage_About.TabIndex = 1
        Me.TabPage_About.Text = "About"
        '
        'Label_Box_About
        '
        Me.Label_Box_About.Location = New System.Drawing.Point(47, 288)
        Me.Label_Box_About.Name = "Label_Box_About"
        Me.Label_Box_About.Size = New System.Drawing.Size(545, 84)
        Me.Label_Box_About.TabIndex = 1
        Me.Label_Box_About.Text = " ・SAMPLE - WORKS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    https://www.sample-works.example/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "    -------------------------------------------------------------" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox1_About
        '
        Me.TextBox1_About.BackColor = System.Drawing.Color.White
        Me.TextBox1_About.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1_About.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1_About.Location = New System.Drawing.Point(47, 20)
        Me.TextBox1_About.Multiline = True
        Me.TextBox1_About.Name = "TextBox1_About"
        Me.TextBox1_About.Size = New System.Drawing.Size(545, 253)
        Me.TextBox1_About.TabIndex = 0
        Me.TextBox1_About.Text = "●クレアチニンクリアランス推算ツール" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            " ・RhCCr.exe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "  　ver. 1.8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "●指導者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            " ・山田　一郎 （名誉教授）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            " ・鈴木　花子" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            " ・田中　次郎" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "●注意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            " ・年齢、身長など勝手な入力制限があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            " ・画面解像度が 100% 以外では画面がずれて表示される事があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            " ・本アプリのサポートはありません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage_Tojiru
        '
        Me.TabPage_Tojiru.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_Tojiru.Name = "TabPage_Tojiru"
        Me.TabPage_Tojiru.Size = New System.Drawing.Size(632, 701)
        Me.TabPage_Tojiru.TabIndex = 2
        Me.TabPage_Tojiru.Text = "閉じる"
        Me.TabPage_Tojiru.UseVisualStyleBackColor = True
        '
        'TextBox2_Sansyou
        '
        Me.TextBox2_Sansyou.BackColor = System.Drawing.Color.White
        Me.TextBox2_Sansyou.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2_Sansyou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2_Sansyou.Location = New System.Drawing.Point(46, 289)
        Me.TextBox2_Sansyou.Multiline = True
        Me.TextBox2_Sansyou.Name = "TextBox2_Sansyou"
        Me.TextBox2_Sansyou.Size = New System.Drawing.Size(560, 336)
        Me.TextBox2_Sansyou.TabIndex = 9
        Me.TextBox2_Sansyou.Text = resources.GetString("TextBox2_Sansyou.Text")
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(634, 745)
        Me.Controls.Add(Me.TabControl_MainForm)
        Me.Name = "MainForm"
        Me.Text = "eGFR・eCCr 推算ツール"
        Me.TabControl_MainForm.ResumeLayout(False)
        Me.TabPage_Main.ResumeLayout(False)
        Me.TabPage_Main.PerformLayout()
        Me.TabPage_BSA.ResumeLayout(False)
        Me.TabPage_BSA.PerformLayout()
        Me.TabPage_Sansyou.ResumeLayout(False)
        Me.TabPage_Sansyou.PerformLayout()
        Me.TabPage_Menseki.ResumeLayout(False)
        Me.TabPage_Menseki.PerformLayout()
        Me.TabPage_About.ResumeLayout(False)
        Me.TabPage_About.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
