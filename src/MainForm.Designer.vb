<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl_MainForm As TabControl
    Friend WithEvents TabPage_Main As TabPage
    Friend WithEvents TabPage_Tojiru As TabPage
    Friend WithEvents TabPage_Menseki As TabPage
    Friend WithEvents TabPage_About As TabPage
    Friend WithEvents TextBox1_About As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Button_Sex_Calc As Button
    Friend WithEvents TextBox_Age_Calc As TextBox
    Friend WithEvents Label_Age As Label
    Friend WithEvents Label_Setake As Label
    Friend WithEvents TextBox_Setake_Calc As TextBox
    Friend WithEvents Label_Mekata As Label
    Friend WithEvents TextBox_Mekata_Calc As TextBox
    Friend WithEvents TabPage_Sansyou As TabPage
    Friend WithEvents TextBox1_Sansyou As TextBox
    Friend WithEvents Label_Sex As Label
    Friend WithEvents TabPage_BSA As TabPage
    Friend WithEvents Label__sCCr1 As Label
    Friend WithEvents TextBox_sCCr2_Calc As TextBox
    Friend WithEvents Label__sCys1 As Label
    Friend WithEvents TextBox_sCys2_Calc As TextBox
    Friend WithEvents Label_sCys3 As Label
    Friend WithEvents Label__sCCr3 As Label
    Friend WithEvents Button_Clear As Button
    Friend WithEvents Label_eGFR_H3 As Label
    Friend WithEvents Label_eGFR_H1 As Label
    Friend WithEvents Label_eGFR_K3 As Label
    Friend WithEvents Label_eGFR_K1 As Label
    Friend WithEvents Label_eCCr_K3 As Label
    Friend WithEvents Label_eCCr_K1 As Label
    Friend WithEvents Label_eCCr_H3 As Label
    Friend WithEvents Label_eCCr_H1 As Label
    Friend WithEvents Label_Yasuda3 As Label
    Friend WithEvents Label_Yasuda1 As Label
    Friend WithEvents Label_eGFRcys_K3 As Label
    Friend WithEvents Label_eGFRcys_K1 As Label
    Friend WithEvents Label_eGFRcys_H3 As Label
    Friend WithEvents Label_eGFRcys_H1 As Label
    Friend WithEvents Label_DuBios3 As Label
    Friend WithEvents Label_DuBios1 As Label
    Friend WithEvents Label_eGFR_H2 As Label
    Friend WithEvents Label_DuBios2 As Label
    Friend WithEvents Label_eGFRcys_K2 As Label
    Friend WithEvents Label_eGFRcys_H2 As Label
    Friend WithEvents Label_Yasuda2 As Label
    Friend WithEvents Label_eCCr_K2 As Label
    Friend WithEvents Label_eCCr_H2 As Label
    Friend WithEvents Label_eGFR_K2 As Label
    Friend WithEvents Label_Setake_BSA As Label
    Friend WithEvents TextBox_Setake_BSA As TextBox
    Friend WithEvents Button_clear_BSA As Button
    Friend WithEvents Label_Mekata_BSA As Label
    Friend WithEvents TextBox_Mekata_BSA As TextBox
    Friend WithEvents Label_DuBios2_BSA As Label
    Friend WithEvents Label_DuBios1_BSA As Label
    Friend WithEvents Label_Takahira12_BSA As Label
    Friend WithEvents Label_Takahira13_BSA As Label
    Friend WithEvents Label_Takahira11_BSA As Label
    Friend WithEvents Label_Takahira22_BSA As Label
    Friend WithEvents Label_Takahira23_BSA As Label
    Friend WithEvents Label_Fujimoto22_BSA As Label
    Friend WithEvents Label_Fujimoto23_BSA As Label
    Friend WithEvents Label_Fujimoto12_BSA As Label
    Friend WithEvents Label_Fujimoto13_BSA As Label
    Friend WithEvents Label_Fujimoto11_BSA As Label
    Friend WithEvents Label_Fujimoto32_BSA As Label
    Friend WithEvents Label_Fujimoto33_BSA As Label
    Friend WithEvents Label_Kurazumi32_BSA As Label
    Friend WithEvents Label_Kurazumi33_BSA As Label
    Friend WithEvents Label_Kurazumi22_BSA As Label
    Friend WithEvents Label_Kurazumi23_BSA As Label
    Friend WithEvents Label_Kurazumi12_BSA As Label
    Friend WithEvents Label_Kurazumi13_BSA As Label
    Friend WithEvents Label_Kurazumi11_BSA As Label
    Friend WithEvents Label_Mosteller2_BSA As Label
    Friend WithEvents Label_Mosteller1 As Label
    Friend WithEvents Label_Schlich22_BSA As Label
    Friend WithEvents Label_Schlich23 As Label
    Friend WithEvents Label_Schlich12_BSA As Label
    Friend WithEvents Label_Schlich13 As Label
    Friend WithEvents Label_Schlich11 As Label
    Friend WithEvents Label_Coment_BSA As Label
    Friend WithEvents Label_Box_About As Label
    Friend WithEvents Label_Mosteller3 As Label
    Friend WithEvents Label_Sansyou03 As Label
    Friend WithEvents Label_Sansyou02 As Label
    Friend WithEvents Label_01_Sansyou As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents TextBox2_Sansyou As TextBox
End Class
