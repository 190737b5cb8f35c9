' Declares the form's shared state: message and button text, numeric working fields (Sex_Calc
' starts at 1, the rest at 0), scratch variables and four fixed background colors.
Partial Public Class MainForm
    Public Msg_YesNo = "はい、いいえ"

    Private Msg_Label_1 As String
    Private Msg_Label_2 As String
    Private Msg_Button_Close As String
    Private Msg_Button_Yes As String
    Private Msg_Button_No As String
    Private Msg_Button_Color As System.Drawing.Color
    Private Msg_Button_Text As String
    ''' <summary>
    ''' Fields declared without an As clause are typed Object, so arithmetic on them is resolved at
    ''' run time.
    ''' </summary>
    Private Sex_Calc = 1
    Private Age_Calc = 0
    Private Setake_Calc = 0
    Private Mekata_Calc = 0
    Private Setake_BSA = 0
    Private Mekata_BSA = 0
    Private DuBois_BSA = 0
    Private sCCr_Calc = 0
    Private sCys_Calc = 0
    Private eCCr_CG = 0
    Private eGFR_cr = 0
    Private eGFR_cys = 0
    Private temp_S As String
    Private temp_D As Double
    Private temp_D1 As Double
    Private temp_D2 As Double

    ''' <summary>
    ''' FromArgb with three arguments makes an opaque color from red, green and blue.
    ''' </summary>
    Private iro_Check = System.Drawing.Color.FromArgb(255, 255, 224)
    Private iro_Dame = System.Drawing.Color.FromArgb(255, 204, 255)
    Private iro_OK = System.Drawing.Color.FromArgb(192, 255, 255)
    Private iro_Go = System.Drawing.Color.FromArgb(192, 255, 192)

    ''' <summary>
    ''' InitializeComponent builds the designer controls, so it must run before anything uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
